' Builds a plain-text summary of the current gear analysis settings and appends it to TextBox6 on
' the 図解析図 form. AppendAnalysisItems takes the analysis item code from element 5 of the array
' returned by ホーム.Instance.解析設定(). It writes the item's name, then a color legend or detail
' section chosen by the same code. Detail values come from the radio buttons and text boxes of
' HomeDetailSettingsForm, DetailSettingsFormII and DetailSettingsForm, reached through their
' Instance properties, so those forms must already hold the user's choices when this runs. Text is
' only appended, never cleared, so each call adds another block after whatever TextBox6 already
' holds.
Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

#Region "解析項目"
#Region "ScrewGear解析Ｂ（解析項目）"
    ''' <summary>
    ''' Each section below is a separate If on the same code, so in one call only the sections whose
    ''' code equals pr4030 write anything. For example, code 21 writes the name 曲率 and then the 曲率
    ''' detail section. A code that matches none of the listed values writes only the 【解析項目】 heading
    ''' and a blank line.
    ''' </summary>
    Public Sub AppendAnalysisItems()

        ' The 61-element array declared here is replaced by the one returned from 解析設定, so its
        ' size has no effect; the returned array needs at least six elements, or the read at index
        ' 5 throws.
        Dim RV(60) As Double
        ' val1 is reused for text box values in the 滑線 and 曲率 sections. Each assignment from a
        ' Text property relies on implicit String-to-Double conversion, which throws
        ' InvalidCastException for text that is not a number, such as an empty box.
        Dim val1 As Double

        RV = ホーム.Instance.解析設定()

        Dim pr4030 As Double

        ' The code is held as a Double and compared with whole numbers by exact equality, so it
        ' matches only when 解析設定 stores it as an exact integer value.
        pr4030 = RV(5)     '解析項目
        図解析図.Instance.TextBox6.Text &= vbCrLf & "【解析項目】"
        If pr4030 = 32 Then
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　外形 "
        End If

        If pr4030 = 4 Then '解析項目 = 設計基準
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　設計基準 "
        End If
        If pr4030 = 6 Then '解析項目 = 歯面基準
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　歯面基準 "
        End If
        If pr4030 = 3 Then '解析項目 = 歯面
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　歯面 "
        End If
        If pr4030 = 5 Then '解析項目 = 会線
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　会線 "
        End If


        If pr4030 = 7 Then '解析項目 = 触線
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　触線 "
        End If
        ' Code 10 is written as すべり in the name line, while its detail section further down is the
        ' 滑線 region.
        If pr4030 = 10 Then '解析項目 = 滑線
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　すべり "
        End If
        If pr4030 = 21 Then '解析項目 = 曲率
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　曲率 "
        End If
        If pr4030 = 24 Then '解析項目 = 歯あたり
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　歯あたり "
        End If
        If pr4030 = 22 Then '解析項目 = アンダーカット
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　アンダーカット "
        End If
        If pr4030 = 34 Then '解析項目 = データ出力
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　データ出力 "
        End If
        If pr4030 = 36 Then '解析項目 = データ入力
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　解析項目　： 　データ入力 "
        End If
        図解析図.Instance.TextBox6.Text &= vbCrLf

#Region "第２歯車の表示の色"
        ' Code 32 is tested again here because names and legends are written in separate passes:
        ' every name line comes first, then the blank separator, then the legend or detail lines.
        If pr4030 = 32 Then
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ウォーム  ：　青 "
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ホイール　：　緑"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　基準ラック　：　黒"
        End If
#End Region
#Region "設計基準の設定"

        If pr4030 = 4 Then '解析項目 = 設計基準
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【設計基準と図の色】"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　設計基準点　： 　黒 "
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　設計基準面　： 　マゼンタ"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯車中心垂直線　： 　マゼンタ"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ピッチ平面　： 　シアン"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　相対速度線　： 　青"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ピッチ円筒１　： 　青"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ピッチ円筒１母線　： 　青"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ピッチ円筒２　： 　緑"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ピッチ円筒２母線　： 　緑"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ピッチ円　： 　黒"
        End If

        If pr4030 = 6 Then '解析項目 = 歯面基準
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【歯面基準と図の色】"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　基礎平面１　： 　青 "
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯形接線　： 　青"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　基礎円筒１　： 　青"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　基礎円筒１母線　： 　青"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　基礎平面２　： 　緑 "
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯形接線　： 　緑"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　基礎円筒２　： 　緑"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　基礎円筒２母線　： 　緑"
        End If

        If pr4030 = 3 Then '解析項目 = 歯面
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ウォーム　： 　青 "
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　（ウォーム左歯面）　： 　シアン "
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　（ウォーム歯先面）　： 　赤 "
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ホイール　： 　緑"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　（ホイール上下歯形）　： 　マゼンタ"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯車１用基準ラック　： 　青"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯車２用基準ラック　： 　緑"
#Region "歯面数の設定"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【歯面数】"
            ' The tooth-face count and display method lines depend only on which radio buttons are
            ' checked on HomeDetailSettingsForm. Each button is tested on its own, so a group with
            ' no checked button writes its heading but no line beneath it.
            If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯面数　： 　単歯面 "
                ' The tooth width lines are nested in the single-face case, so RadioButton4 and
                ' RadioButton5 are ignored unless RadioButton1 is checked.
                If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then
                    図解析図.Instance.TextBox6.Text &= vbCrLf & "　単歯面歯幅　： 　自由"
                End If
                If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
                    図解析図.Instance.TextBox6.Text &= vbCrLf & "　単歯面歯幅　：　 ピッチ歯幅"
                End If
            End If
            If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯面数　： 　複歯面"
            End If
            If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　歯面数　： 　全歯面"
            End If
#End Region
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【表示方法】"
            If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　表示方法　： 　外形表示 "
            End If
            If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　表示方法　： 　面表示－方法１"
            End If
            If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　表示方法　：　 面表示－方法２"
            End If

        End If

        If pr4030 = 5 Then '解析項目 = 会線
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【項目と図の色】"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　会線　： 　赤 "
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ｳｫｰﾑとﾗｯｸの接触線　：　 青"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　（同上接触線/左歯面）　：　 シアン"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ｳｫｰﾑとﾗｯｸの接触線軌跡面：青"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　（同上軌跡面/左歯面）　：　 シアン"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ﾎｲｰﾙとﾗｯｸの接触線　：　 緑"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ﾎｲｰﾙとﾗｯｸの接触線軌跡面：緑"
        End If
        If pr4030 = 7 Then '解析項目 = 触線
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ウォーム　： 　青 "
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ホイール　： 　緑"
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　基準ラック　： 　黒"

        End If
#End Region
#Region "滑線"
        If pr4030 = 10 Then '解析項目 = 滑線
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【詳細設定】"
            If DetailSettingsFormII.Instance.RadioButton9.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択速度　： 　速度１ "
            End If

            If DetailSettingsFormII.Instance.RadioButton10.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択速度　： 　速度２"
            End If

            If DetailSettingsFormII.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択速度　：　 相対速度"
            End If
            If DetailSettingsFormII.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If DetailSettingsFormII.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択場所　： 　会線"
                val1 = DetailSettingsFormII.Instance.TextBox1.Text
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　表示数　： 　表示数　= " & (val1 + 1)
            End If

            ' TextBox3 is read for every 滑線 summary, whichever location is selected, so
            ' non-numeric text here stops the method even when the 会線 option is off.
            val1 = DetailSettingsFormII.Instance.TextBox3.Text
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　表示倍率係数　： 　係数　= " & val1

        End If
#End Region
#Region "曲率"
        If pr4030 = 21 Then '解析項目 = 曲率
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【詳細設定】"
            If DetailSettingsFormII.Instance.RadioButton6.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択曲率　： 　曲率１ "
            End If

            If DetailSettingsFormII.Instance.RadioButton5.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択曲率　： 　曲率２"
            End If

            If DetailSettingsFormII.Instance.RadioButton4.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択曲率　：　 相対曲率"
            End If
            If DetailSettingsFormII.Instance.RadioButton7.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If DetailSettingsFormII.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択場所　： 　会線"
                val1 = DetailSettingsFormII.Instance.TextBox1.Text
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　表示数　： 　表示数　= " & (val1 + 1)
            End If
            Dim kinzen As Double
            ' The magnification from TextBox2 is written for every 曲率 summary, independent of the
            ' radio button choices above.
            kinzen = DetailSettingsFormII.Instance.TextBox2.Text
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　表示倍率　： 　倍率　= " & kinzen

            Dim HOU As Double
            ' TextBox4 and TextBox5 are converted before their radio buttons are tested, so both
            ' must hold numbers even when neither direction option is selected. The Double values
            ' are formatted with the current culture when concatenated.
            HOU = DetailSettingsFormII.Instance.TextBox4.Text
            If DetailSettingsFormII.Instance.RadioButton11.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　方向選択/任意：角度＝" & HOU
            End If
            Dim BUNKATU As Double
            BUNKATU = DetailSettingsFormII.Instance.TextBox5.Text
            If DetailSettingsFormII.Instance.RadioButton12.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "方向選択/0-360度：分割係数＝" & BUNKATU
            End If
        End If
#End Region
#Region "歯あたり"
        ' 歯あたり shares the 会線 count box TextBox1 and the direction controls RadioButton11,
        ' RadioButton12, TextBox4 and TextBox5 with the 曲率 section, so both summaries report the
        ' same direction settings.
        If pr4030 = 24 Then '解析項目 = 歯あたり
            ' These locals are scoped to this If block, which is why the names BUNKATU and HOU can
            ' be declared again here after the 曲率 block.
            Dim BUNKATU As Double '分割
            Dim HOU As Double '角度
            Dim SUU1 As Double '表示数
            Dim SUU8 As Double
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【詳細設定】"
            If DetailSettingsFormII.Instance.RadioButton17.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択歯面　： 　歯面１ "
            End If

            If DetailSettingsFormII.Instance.RadioButton18.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択歯面　： 　歯面２"
            End If

            If DetailSettingsFormII.Instance.RadioButton15.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If DetailSettingsFormII.Instance.RadioButton16.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択場所　： 　会線"
                ' As in the other sections, the written count is TextBox1 plus one, so 4 in the
                ' box shows as 5.
                SUU1 = DetailSettingsFormII.Instance.TextBox1.Text
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　表示数　： 　表示数　= " & (SUU1 + 1)
            End If

            ' The clearance from TextBox8 is written for every 歯あたり summary, whatever face or
            ' location is selected.
            SUU8 = DetailSettingsFormII.Instance.TextBox8.Text
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　設定すきま　： 　すきま　= " & SUU8

            HOU = DetailSettingsFormII.Instance.TextBox4.Text
            If DetailSettingsFormII.Instance.RadioButton11.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　方向選択/任意：角度＝" & HOU
            End If
            ' TextBox5 is converted even when RadioButton12 is unchecked, so a non-numeric value
            ' there still stops the method.
            BUNKATU = DetailSettingsFormII.Instance.TextBox5.Text
            If DetailSettingsFormII.Instance.RadioButton12.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "方向選択/0-360度：分割係数＝" & BUNKATU
            End If
        End If
#End Region
#Region "アンダーカット"
        If pr4030 = 22 Then '解析項目 = アンダーカット
            Dim BUNKATU As Double
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【詳細設定】"
            ' BUNKATU here holds the value of TextBox6 on DetailSettingsFormII, which is written
            ' as the wheel face width. It is converted to Double first, so the box must contain a
            ' number.
            BUNKATU = DetailSettingsFormII.Instance.TextBox6.Text
            図解析図.Instance.TextBox6.Text &= vbCrLf & "　ホイール歯幅　： 　" & BUNKATU
        End If
#End Region
#Region "データ出力"
        If pr4030 = 34 Then
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【詳細設定】"
            ' On DetailSettingsForm, RadioButton2 gives 歯面１ and RadioButton1 gives 歯面２, so the
            ' button numbering runs opposite to the face numbering.
            If DetailSettingsForm.Instance.RadioButton2.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択出力　： 　歯面１"
            End If
            If DetailSettingsForm.Instance.RadioButton1.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択出力　：　 歯面２"
            End If
        End If
#End Region
#Region "データ入力"
        If pr4030 = 36 Then
            図解析図.Instance.TextBox6.Text &= vbCrLf & "【詳細設定】"
            ' Input selection uses its own buttons, RadioButton4 for 歯面１ and RadioButton3 for 歯面２,
            ' separate from the output buttons above.
            If DetailSettingsForm.Instance.RadioButton4.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択入力　： 　歯面１"
            End If
            If DetailSettingsForm.Instance.RadioButton3.Checked = True Then
                図解析図.Instance.TextBox6.Text &= vbCrLf & "　選択入力　：　 歯面２"
            End If
        End If
#End Region

    End Sub
#End Region
#End Region
End Class
