' Appends a plain-text summary of the current analysis settings to the multiline TextBox10 on the
' shared 図解析図 form. ShowAnalysisItems reads an analysis item code from element 5 of the array
' returned by ホーム.Instance.解析設定(). It then writes a 【解析項目】 heading with that item's label, a blank
' separator line, and a block of color legends or detail settings that belong to that code alone.
' The detail values come from radio buttons and text boxes on HomeDetailSettingsForm,
' DetailSettingsFormII and DetailSettingsForm, reached through their Instance properties, so those
' forms must already hold the wanted state before the call. Text is only ever appended here and
' nothing is cleared, so calling this twice without clearing TextBox10 first repeats the whole
' summary.
Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the summary by repeated string concatenation on TextBox10.Text, each entry prefixed
    ''' with vbNewLine. Every entry therefore starts on its own line, and an initially empty box
    ''' begins with an empty first line. Exactly one code-specific block runs, chosen by the value
    ''' of i, and the method returns nothing.
    ''' </summary>
    Public Sub ShowAnalysisItems()
#Region "解析１０項目"
        ' Holds the analysis item code. It is compared for exact equality against whole-number
        ' literals, so a stored 4.0 selects the 設計基準 branches, while a fractional or unlisted
        ' value matches none and leaves only the heading and separator.
        Dim i As Double
        Dim ld As Double
        Dim 歯幅 As Double
        Dim 設定すきま As Double
        Dim b() As Double
        ReDim b(60)
        ' Assigning the returned array replaces the one just sized by ReDim, so the length comes
        ' from 解析設定. It must contain at least six elements for b(5) to be read without an
        ' IndexOutOfRangeException.
        b = ホーム.Instance.解析設定()
#Region "解析項目"
        ' Element 5 is the only value taken from the settings array. It alone decides which label
        ' line and which legend or detail block below are written.
        i = b(5)
        With 図解析図.Instance
            ' The heading is written unconditionally, before any code check, so it appears even
            ' when the code matches no known item.
            .TextBox10.Text = .TextBox10.Text + vbNewLine + "【解析項目】"
        End With
        ' Each label check is a separate If on a distinct literal (32, 4, 6, 3, 5, 7, 10, 21, 24,
        ' 22, 34, 36). At most one label line is written, and reordering these blocks does not
        ' change the output.
        If i = 32 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　外形 "
            End With

        End If

        If i = 4 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　設計基準 "
            End With
        End If

        If i = 6 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　歯面基準 "
            End With

        End If

        If i = 3 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　歯面 "
            End With

        End If

        If i = 5 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　会線 "
            End With

        End If
        If i = 7 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　触線 "
            End With

        End If
        If i = 10 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　すべり "
            End With
        End If

        If i = 21 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　曲率 "
            End With

        End If

        If i = 24 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　歯あたり "
            End With
        End If

        If i = 22 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　アンダーカット "
            End With
        End If
        If i = 34 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　データ出力 "
            End With
        End If
        If i = 36 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　解析項目　： 　データ入力 "
            End With
        End If

#End Region
        ' Blank separator between the label line and the detail block. It is written for every
        ' code, so an unknown code ends the summary with the heading followed by two empty lines.
        With 図解析図.Instance
            .TextBox10.Text = .TextBox10.Text + vbNewLine
        End With
#Region "形状表示"
        ' Code 32 writes the outline color legend: worm blue, wheel green, reference rack black.
        ' It reads no settings forms.
        If i = 32 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【歯車と図の色】"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ウォーム  ：　青 "
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ホイール　：　緑"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　基準ラック　：　黒"
            End With
        End If
#End Region
#Region "設計基準"
        ' Code 4 writes only a fixed color legend for the design-reference drawing, with pitch
        ' cylinders 1 and 2 and their generatrices paired blue and green. No settings form is
        ' consulted.
        If i = 4 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【設計基準と図の色】"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　設計基準点　： 　黒 "
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　設計基準面　： 　マゼンタ"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯車中心垂直線　： 　マゼンタ"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯面法線　： 　赤"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ピッチ平面　： 　シアン"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　相対速度線　： 　青"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ピッチ円筒１　： 　青"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ピッチ円筒１母線　： 　青"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ピッチ円筒２　： 　緑"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ピッチ円筒２母線　： 　緑"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ピッチ円　： 　黒"
            End With
        End If
#End Region
#Region "歯面基準"
        ' Code 6 lists two parallel groups, one per base plane. 歯面法線 appears in both groups with
        ' the same red, while the tangent, base cylinder and generatrix colors follow the plane,
        ' blue for 1 and green for 2.
        If i = 6 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【歯面基準と図の色】"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　基礎平面１　： 　青 "
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯面法線　： 　赤"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯形接線　： 　青"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　基礎円筒１　： 　青"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　基礎円筒１母線　： 　青"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　基礎平面２　： 　緑 "
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯面法線　： 　赤"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯形接線　： 　緑"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　基礎円筒２　： 　緑"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　基礎円筒２母線　： 　緑"
            End With
        End If
#End Region
#Region "歯面"
        ' Code 3 writes three sections in order: the gear color legend, the tooth-flank count from
        ' HomeDetailSettingsForm, and the display method from the same form.
        If i = 3 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【歯車と図の色】"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ウォーム　： 　青 "
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　（ウォーム左歯面）　： 　シアン "
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　（ウォーム歯先面）　： 　赤 "
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ホイール　： 　緑"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　（ホイール上下歯形）　： 　マゼンタ"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯車１用基準ラック　： 　青"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯車２用基準ラック　： 　緑"
            End With

            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【歯面数】"
            End With
            ' RadioButton1–3 are tested independently. If the form leaves exactly one checked, one
            ' count line appears; if none is checked, the 【歯面数】 heading stands alone.
            If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯面数　： 　単歯面 "
                End With
                ' The face-width choice from RadioButton4/5 is nested inside the single-flank
                ' case, so it is reported only when 単歯面 is selected. With 複歯面 or 全歯面 it is omitted
                ' even if one of those buttons is checked.
                If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then
                    With 図解析図.Instance
                        .TextBox10.Text = .TextBox10.Text + vbNewLine + "　単歯面歯幅　： 　自由"
                    End With
                End If
                If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
                    With 図解析図.Instance
                        .TextBox10.Text = .TextBox10.Text + vbNewLine + "　単歯面歯幅　：　 ピッチ歯幅"
                    End With
                End If
            End If
            If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯面数　： 　複歯面"
                End With
            End If
            If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　歯面数　： 　全歯面"
                End With
            End If


            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【表示方法】"
            End With
            ' Display method comes from RadioButton6–8 on HomeDetailSettingsForm. As with the
            ' flank count, an unchecked set leaves the heading with no value.
            If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　表示方法　： 　外形表示 "
                End With
            End If

            If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　表示方法　： 　面表示－方法１"
                End With
            End If
            If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　表示方法　：　 面表示－方法２"
                End With
            End If
        End If
#End Region
#Region "会線"
        ' Code 5 writes a fixed legend pairing each contact line with its swept surface. Blue and
        ' green separate the worm-rack and wheel-rack cases, and cyan marks the worm's left flank.
        If i = 5 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【項目と図の色】"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　会線　： 　赤 "
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ｳｫｰﾑとﾗｯｸの接触線　：　 青"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　（同上接触線/左歯面）　：　 シアン"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ｳｫｰﾑとﾗｯｸの接触線軌跡面：青"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　（同上軌跡面/左歯面）　：　 シアン"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ﾎｲｰﾙとﾗｯｸの接触線　：　 緑"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ﾎｲｰﾙとﾗｯｸの接触線軌跡面：緑"
            End With
        End If
#End Region
#Region "触線"
        ' Code 7 uses the same three-color gear legend as code 32, with different spacing inside
        ' the strings. No settings are read.
        If i = 7 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【歯車と図の色】"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ウォーム　： 　青 "
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ホイール　： 　緑"
            End With
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　基準ラック　： 　黒"
            End With
        End If
#End Region
#Region "すべり"
        ' Code 10 reports slip settings from DetailSettingsFormII. RadioButton9, 10 and 3 give the
        ' velocity choice, RadioButton1 and 2 give the location, and TextBox3 gives the display
        ' scale factor.
        If i = 10 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【詳細設定】"
            End With
            ' Each velocity option is a separate If, so the listed choice reflects whichever of
            ' the three buttons is checked; any combination of checked buttons is echoed as is.
            If DetailSettingsFormII.Instance.RadioButton9.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択速度　： 　速度１ "
                End With
            End If
            If DetailSettingsFormII.Instance.RadioButton10.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択速度　： 　速度２"
                End With
            End If
            If DetailSettingsFormII.Instance.RadioButton3.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択速度　：　 相対速度"
                End With
            End If
            ' Location choice: RadioButton1 reports the design reference point only, while
            ' RadioButton2 also reports a display count derived from TextBox1.
            If DetailSettingsFormII.Instance.RadioButton1.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択場所　： 　設計基準点 "
                End With
            End If
            If DetailSettingsFormII.Instance.RadioButton2.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択場所　： 　会線"
                End With
                歯幅 = CDbl(DetailSettingsFormII.Instance.TextBox1.Text)
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　表示数　： 　表示数　= " & 歯幅 + 1
                End With
            End If
            設定すきま = CDbl(DetailSettingsFormII.Instance.TextBox3.Text)
            ' TextBox3 is parsed whichever location is chosen. CDbl uses the current culture and
            ' throws InvalidCastException on non-numeric or empty text, which ends the method with
            ' the partial summary already in TextBox10.
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　表示倍率係数　： 　係数　= " & 設定すきま
            End With
        End If
#End Region
#Region "曲率"
        ' Code 21 mirrors the slip block but with RadioButton6, 5 and 4 for the curvature choice
        ' and RadioButton7 and 8 for the location. It adds a display magnification from TextBox2
        ' and the direction settings.
        If i = 21 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【詳細設定】"
            End With
            If DetailSettingsFormII.Instance.RadioButton6.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択曲率　： 　曲率１ "
                End With
            End If
            If DetailSettingsFormII.Instance.RadioButton5.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択曲率　： 　曲率２"
                End With
            End If
            If DetailSettingsFormII.Instance.RadioButton4.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択曲率　：　 相対曲率"
                End With
            End If
            ' Same location rule as code 10: only the 会線 option, RadioButton8, adds the TextBox1 +
            ' 1 display count.
            If DetailSettingsFormII.Instance.RadioButton7.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択場所　： 　設計基準点 "
                End With
            End If
            If DetailSettingsFormII.Instance.RadioButton8.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択場所　： 　会線"
                End With
                歯幅 = CDbl(DetailSettingsFormII.Instance.TextBox1.Text)
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　表示数　： 　表示数　= " & 歯幅 + 1
                End With
            End If
            ld = CDbl(DetailSettingsFormII.Instance.TextBox2.Text)
            ' TextBox2 supplies the magnification here, unlike TextBox3 in the slip block. Both
            ' are parsed unconditionally whenever their block runs.
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　表示倍率　： 　倍率　= " & ld
            End With
            ' TextBox4 is converted before RadioButton11 is checked, so it must hold a number even
            ' when the arbitrary-angle option is off. Otherwise CDbl throws before any direction
            ' line is written.
            Dim 角度 As Double = CDbl(DetailSettingsFormII.Instance.TextBox4.Text)
            If DetailSettingsFormII.Instance.RadioButton11.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　方向選択/任意：角度＝" & 角度
                End With
            End If
            ' TextBox5 is likewise parsed before testing RadioButton12. 角度 and 分割係数 are declared
            ' inside this If, so the code-24 block can declare the same names without conflict.
            Dim 分割係数 As Double = CDbl(DetailSettingsFormII.Instance.TextBox5.Text)
            If DetailSettingsFormII.Instance.RadioButton12.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "方向選択/0-360度：分割係数＝" & 分割係数
                End With
            End If
        End If
#End Region
#Region "歯当たり"
        ' Code 24 reports tooth-contact settings. RadioButton17 and 18 give the flank, and
        ' RadioButton15 and 16 give the location, the latter adding the TextBox1 + 1 count.
        ' TextBox8 supplies the clearance, and the direction lines reuse TextBox4, TextBox5,
        ' RadioButton11 and RadioButton12 shared with code 21.
        If i = 24 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【詳細設定】"
            End With
            If DetailSettingsFormII.Instance.RadioButton17.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択歯面　： 　歯面１ "
                End With
            End If
            If DetailSettingsFormII.Instance.RadioButton18.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択歯面　： 　歯面２"
                End With
            End If
            If DetailSettingsFormII.Instance.RadioButton15.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択場所　： 　設計基準点 "
                End With
            End If
            If DetailSettingsFormII.Instance.RadioButton16.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択場所　： 　会線"
                End With
                歯幅 = CDbl(DetailSettingsFormII.Instance.TextBox1.Text)
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　表示数　： 　表示数　= " & 歯幅 + 1
                End With
            End If
            設定すきま = CDbl(DetailSettingsFormII.Instance.TextBox8.Text)
            ' Clearance comes from TextBox8, a different box from the TextBox3 factor used by code
            ' 10, even though both are stored in 設定すきま. Non-numeric text throws here before the
            ' direction lines.
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　設定すきま　： 　すきま　= " & 設定すきま
            End With

            ' Shared direction inputs: the same TextBox4, TextBox5, RadioButton11 and
            ' RadioButton12 feed both this block and code 21. Changing those controls affects both
            ' summaries, and both text boxes must parse as numbers.
            Dim 角度 As Double = CDbl(DetailSettingsFormII.Instance.TextBox4.Text)
            If DetailSettingsFormII.Instance.RadioButton11.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　方向選択/任意：角度＝" & 角度
                End With
            End If
            Dim 分割係数 As Double = CDbl(DetailSettingsFormII.Instance.TextBox5.Text)
            If DetailSettingsFormII.Instance.RadioButton12.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "方向選択/0-360度：分割係数＝" & 分割係数
                End With
            End If
        End If

#End Region
#Region "アンダーカット"
        ' Code 22 shows the wheel face width read from TextBox6 and printed as entered, with no +1
        ' adjustment unlike the display counts above.
        If i = 22 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【詳細設定】"
            End With
            歯幅 = CDbl(DetailSettingsFormII.Instance.TextBox6.Text)
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "　ホイール歯幅　： 　" & 歯幅
            End With
        End If
#End Region
#Region "データ出力　→設計基準"
        ' Code 34 reads DetailSettingsForm, not DetailSettingsFormII. RadioButton2 maps to 歯面１ and
        ' RadioButton1 to 歯面２, so any edit must keep this pairing.
        If i = 34 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【詳細設定】"
            End With
            If DetailSettingsForm.Instance.RadioButton2.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択出力　： 　歯面１"
                End With
            End If
            If DetailSettingsForm.Instance.RadioButton1.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択出力　：　 歯面２"
                End With
            End If
        End If
#End Region
#Region "データ入力→設計基準"
        ' Code 36 also reads DetailSettingsForm. RadioButton4 maps to 歯面１ and RadioButton3 to 歯面２,
        ' and if neither is checked only the 【詳細設定】 heading appears.
        If i = 36 Then
            With 図解析図.Instance
                .TextBox10.Text = .TextBox10.Text + vbNewLine + "【詳細設定】"
            End With
            If DetailSettingsForm.Instance.RadioButton4.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択入力　： 　歯面１"
                End With
            End If
            If DetailSettingsForm.Instance.RadioButton3.Checked = True Then
                With 図解析図.Instance
                    .TextBox10.Text = .TextBox10.Text + vbNewLine + "　選択入力　：　 歯面２"
                End With
            End If
        End If
#End Region
#End Region

    End Sub
End Class
