' Builds a text summary of the current analysis settings in 図解析図.TextBox2, appending to whatever
' text is already there. 解析項目 takes the analysis code from element 5 of the array returned by
' ホーム.解析設定. It writes a 【解析項目】 header with the matching item name, then a blank line, then a
' section for that code. That section is either a fixed legend of drawing colors or the state of
' options read from HomeDetailSettingsForm, DetailSettingsFormII and DetailSettingsForm. Those
' forms are only read, so their controls must hold the user's choices before the call, and nothing
' here clears TextBox2, so a second call prints the summary again below the first.
Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each output line is added by reassigning the whole TextBox2 text with vbCrLf and the new
    ''' line appended, so lines appear in the order the If blocks run. The blocks are separate Ifs
    ''' rather than ElseIf, but each tests a different value of 解析, so one call writes at most one
    ''' item name and one detail section. A code not listed, such as 1, leaves only the header and a
    ''' blank line.
    ''' </summary>
    Sub 解析項目()

        ' Held as a Double and compared for exact equality with whole numbers, so a code that is
        ' not exactly one of them matches no block.
        Dim 解析 As Double
        ' Declared as 0 to 60, but the assignment below replaces it with the array ホーム.解析設定
        ' returns; only index 5 is read, so that array needs at least six elements or the read
        ' throws IndexOutOfRangeException.
        Dim 配列諸元(60) As Double

        配列諸元 = ホーム.解析設定()

        解析 = 配列諸元(5)

        ' 解析項目
        図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【解析項目】"
        ' The codes are tested in the order 32, 4, 6, 3, 5, 7, 10, 21, 24, 22, 34, 36 here and
        ' again in the detail part below, so a new code needs both a name line here and its own
        ' section there.
        If 解析 = 32 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　外形 "

        End If
        If 解析 = 4 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　設計基準 "

        End If
        If 解析 = 6 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　歯面基準 "

        End If
        If 解析 = 3 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　歯面 "

        End If
        If 解析 = 5 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　会線 "

        End If
        If 解析 = 7 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　触線 "

        End If
        If 解析 = 10 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　すべり "

        End If
        If 解析 = 21 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　曲率 "

        End If
        If 解析 = 24 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　歯あたり "

        End If
        If 解析 = 22 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　アンダーカット "

        End If
        If 解析 = 34 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　データ出力 "

        End If
        If 解析 = 36 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　解析項目　： 　データ入力 "

        End If

        図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf

        ' 項目と図の色
        If 解析 = 32 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【歯車と図の色】"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ウォーム  ：　青 "
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ホイール　：　緑"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　基準ラック　：　黒"
        End If
        ' Code 4 lists the design reference elements with their colors instead of the gear colors
        ' that code 32 prints.
        If 解析 = 4 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【設計基準と図の色】"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　設計基準点　： 　黒 "
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　設計基準面　： 　マゼンタ"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯車中心垂直線　： 　マゼンタ"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯面法線　： 　赤"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ピッチ平面　： 　シアン"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　相対速度線　： 　青"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ピッチ円筒１　： 　青"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ピッチ円筒１母線　： 　青"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ピッチ円筒２　： 　緑"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ピッチ円筒２母線　： 　緑"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ピッチ円　： 　黒"

        End If

        ' The red tooth-surface normal is listed twice, once under each base plane, because each
        ' gear's group is written in full.
        If 解析 = 6 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【歯面基準と図の色】"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　基礎平面１　： 　青 "
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯面法線　： 　赤"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯形接線　： 　青"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　基礎円筒１　： 　青"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　基礎円筒１母線　： 　青"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　基礎平面２　： 　緑 "
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯面法線　： 　赤"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯形接線　： 　緑"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　基礎円筒２　： 　緑"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　基礎円筒２母線　： 　緑"
        End If

        ' Only code 3 reads HomeDetailSettingsForm: after the colors it reports the tooth-surface
        ' count and the display method.
        If 解析 = 3 Then

            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【歯車と図の色】"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ウォーム　： 　青 "
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　（ウォーム左歯面）　： 　シアン "
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　（ウォーム歯先面）　： 　赤 "
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ホイール　： 　緑"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　（ホイール上下歯形）　： 　マゼンタ"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯車１用基準ラック　： 　青"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯車２用基準ラック　： 　緑"

            ' 歯面表示
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【歯面数】"

            ' The face-width lines are nested inside RadioButton1, so RadioButton4 or RadioButton5
            ' is reported only while single-surface is selected.
            If HomeDetailSettingsForm.RadioButton1.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯面数　： 　単歯面 "

                If HomeDetailSettingsForm.RadioButton4.Checked = True Then
                    図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　単歯面歯幅　： 　自由"
                End If
                If HomeDetailSettingsForm.RadioButton5.Checked = True Then
                    図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　単歯面歯幅　：　 ピッチ歯幅"
                End If
            End If

            ' Each button is tested on its own, so if none of RadioButton1 to RadioButton3 is
            ' checked the 【歯面数】 header is printed with nothing under it.
            If HomeDetailSettingsForm.RadioButton2.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯面数　： 　複歯面"
            End If
            If HomeDetailSettingsForm.RadioButton3.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　歯面数　： 　全歯面"
            End If

            ' 表示方法
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【表示方法】"

            ' The same holds here: with none of RadioButton6 to RadioButton8 checked, 【表示方法】 has
            ' no entry.
            If HomeDetailSettingsForm.RadioButton6.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　表示方法　： 　外形表示 "
            End If
            If HomeDetailSettingsForm.RadioButton7.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　表示方法　： 　面表示－方法１"
            End If
            If HomeDetailSettingsForm.RadioButton8.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　表示方法　：　 面表示－方法２"
            End If

        End If

        ' Cyan left-surface variants are listed only for the worm and rack contact lines; the
        ' wheel contact line and its trace each have one green entry.
        If 解析 = 5 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【項目と図の色】"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　会線　： 　赤 "
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ｳｫｰﾑとﾗｯｸの接触線　：　 青"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　（同上接触線/左歯面）　：　 シアン"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ｳｫｰﾑとﾗｯｸの接触線軌跡面：青"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　（同上軌跡面/左歯面）　：　 シアン"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ﾎｲｰﾙとﾗｯｸの接触線　：　 緑"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ﾎｲｰﾙとﾗｯｸの接触線軌跡面：緑"


        End If

        ' Code 7 uses the same three gear colors as code 32.
        If 解析 = 7 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【歯車と図の色】"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ウォーム　： 　青 "
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ホイール　： 　緑"
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　基準ラック　： 　黒"
        End If

        ' Codes 10, 21 and 24 read DetailSettingsFormII and each writes a selection line, a
        ' location line and numeric text box values.
        If 解析 = 10 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【詳細設定】"

            ' RadioButton9, RadioButton10 and RadioButton3 map to 速度１, 速度２ and 相対速度.
            If DetailSettingsFormII.RadioButton9.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択速度　： 　速度１ "
            End If

            If DetailSettingsFormII.RadioButton10.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択速度　： 　速度２"
            End If

            If DetailSettingsFormII.RadioButton3.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択速度　：　 相対速度"
            End If

            If DetailSettingsFormII.RadioButton1.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            ' A display count is printed only when the location is 会線.
            If DetailSettingsFormII.RadioButton2.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択場所　： 　会線"
                ' TextBox1 is converted to Double implicitly, so text that is not a number throws
                ' InvalidCastException and the rest of the summary is not written; the printed
                ' count is the value plus one, so 9 in the box shows as 10.
                Dim 表示数 As Double
                表示数 = DetailSettingsFormII.TextBox1.Text
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　表示数　： 　表示数　= " & 表示数 + 1
            End If

            ' TextBox3 is read whichever buttons are checked, and the number is formatted with the
            ' current culture when appended.
            Dim 速度表示率 As Double
            速度表示率 = DetailSettingsFormII.TextBox3.Text
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　表示倍率係数　： 　係数　= " & 速度表示率

        End If

        ' RadioButton6, RadioButton5 and RadioButton4 select 曲率１, 曲率２ and 相対曲率; RadioButton7 and
        ' RadioButton8 choose the location, with the same count rule as code 10.
        If 解析 = 21 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【詳細設定】"

            If DetailSettingsFormII.RadioButton6.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択曲率　： 　曲率１ "
            End If

            If DetailSettingsFormII.RadioButton5.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択曲率　： 　曲率２"
            End If

            If DetailSettingsFormII.RadioButton4.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択曲率　：　 相対曲率"
            End If

            If DetailSettingsFormII.RadioButton7.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択場所　： 　設計基準点 "
            End If

            If DetailSettingsFormII.RadioButton8.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択場所　： 　会線"
                Dim 表示数 As Double
                表示数 = DetailSettingsFormII.TextBox1.Text
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　表示数　： 　表示数　= " & 表示数 + 1
            End If

            ' Here TextBox2 supplies the point display ratio, while code 10 prints TextBox3 as its
            ' velocity factor.
            Dim 点表示率 As Double
            点表示率 = DetailSettingsFormII.TextBox2.Text
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　表示倍率　： 　倍率　= " & 点表示率

            ' TextBox4 is converted before RadioButton11 is tested, so a non-numeric angle stops
            ' the method even when the arbitrary-direction option is off.
            Dim 基点角度 As Double
            基点角度 = DetailSettingsFormII.TextBox4.Text
            If DetailSettingsFormII.RadioButton11.Checked Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　方向選択/任意：角度＝" & 基点角度

            End If

            ' TextBox5 is likewise converted unconditionally and printed only when RadioButton12
            ' is checked; that line has no leading indent.
            Dim 分割数 As Double
            分割数 = DetailSettingsFormII.TextBox5.Text
            If DetailSettingsFormII.RadioButton12.Checked Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "方向選択/0-360度：分割係数＝" & 分割数

            End If

        End If


        ' Code 24 reads the same TextBox1, TextBox4, TextBox5, RadioButton11 and RadioButton12 as
        ' code 21, so values set for one analysis appear in the other's summary.
        If 解析 = 24 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【詳細設定】"

            ' RadioButton17 and RadioButton18 select surface 1 or 2, and RadioButton15 and
            ' RadioButton16 the location.
            If DetailSettingsFormII.RadioButton17.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択歯面　： 　歯面１ "
            End If

            If DetailSettingsFormII.RadioButton18.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択歯面　： 　歯面２"
            End If

            If DetailSettingsFormII.RadioButton15.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If DetailSettingsFormII.RadioButton16.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択場所　： 　会線"
                Dim 表示数 As Double
                表示数 = DetailSettingsFormII.TextBox1.Text
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　表示数　： 　表示数　= " & 表示数 + 1

            End If
            ' TextBox8 holds the clearance and is converted and printed regardless of the buttons.
            Dim 代表すきま As Double
            代表すきま = DetailSettingsFormII.TextBox8.Text
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　設定すきま　： 　すきま　= " & 代表すきま

            Dim 基点角度 As Double
            基点角度 = DetailSettingsFormII.TextBox4.Text
            If DetailSettingsFormII.RadioButton11.Checked Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　方向選択/任意：角度＝" & 基点角度

            End If

            Dim 分割数 As Double
            分割数 = DetailSettingsFormII.TextBox5.Text
            If DetailSettingsFormII.RadioButton12.Checked Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "方向選択/0-360度：分割係数＝" & 分割数

            End If

        End If


        ' Code 22 prints only the wheel face width from TextBox6, which must also convert to
        ' Double.
        If 解析 = 22 Then
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【詳細設定】"

            Dim ホイール歯幅 As Double

            ホイール歯幅 = DetailSettingsFormII.TextBox6.Text

            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　ホイール歯幅　： 　" & ホイール歯幅

        End If
        ' Codes 34 and 36 read DetailSettingsForm; for output RadioButton2 maps to 歯面１ and
        ' RadioButton1 to 歯面２.
        If 解析 = 34 Then
            '出力処理　　出力形式関連
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【詳細設定】"

            If DetailSettingsForm.RadioButton2.Checked = True Then

                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択出力　： 　歯面１"
            End If

            If DetailSettingsForm.RadioButton1.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択出力　：　 歯面２"
            End If

        End If

        ' For input RadioButton4 maps to 歯面１ and RadioButton3 to 歯面２; if neither is checked only
        ' the header is written.
        If 解析 = 36 Then
            '入力処理　　入力形式関連
            図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "【詳細設定】"
            If DetailSettingsForm.RadioButton4.Checked = True Then

                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択入力　： 　歯面１"
            End If

            If DetailSettingsForm.RadioButton3.Checked = True Then
                図解析図.TextBox2.Text = 図解析図.TextBox2.Text & vbCrLf & "　選択入力　：　 歯面２"
            End If

        End If

    End Sub


End Class
