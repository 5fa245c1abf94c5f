Option Strict Off
Option Explicit On

Imports System.Math

Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Appends a summary of the current analysis item to the report box on 図解析図: the item name,
    ''' then that item's colour legend or the settings read from the detail dialogs. Text is only
    ''' appended and never cleared, so each call adds another block.
    ''' </summary>
    Public Sub 解析項目１()
        ' Index 5 of the returned settings holds the item number that selects every section below.
        Dim 解析設定値 = New Double(60) {}
        解析設定値 = ホーム.Instance.解析設定()
        ' The item number is a Double, so each test below is an exact equality against a whole
        ' value. An unlisted number writes only the header and a blank line.
        Dim 項目番号 = 解析設定値(5)
        '解析項目
        Dim 設定値, 表示数, npp, 表示倍率係数, 表示倍率 As Double
        ' Inside this block every .TextBox8 is the report box on 図解析図, not the TextBox8 declared
        ' on this form and not the one on DetailSettingsFormII.
        With 図解析図.Instance
            ' The header is written before any test, so it appears for every item number. The
            ' twelve name lines below are separate single-line Ifs rather than ElseIf; because the
            ' numbers differ, at most one can match, so 項目番号 = 21 writes only the 曲率 line.
            .TextBox8.Text &= vbCrLf & "【解析項目】"
            ' The tests run in this listed order, not in numeric order. A new item needs both a
            ' name line here and its own section further down, keyed on the same number.
            If 項目番号 = 32.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　外形 "
            If 項目番号 = 4.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　設計基準 "
            If 項目番号 = 6.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　歯面基準 "
            If 項目番号 = 3.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　歯面 "
            If 項目番号 = 5.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　会線 "
            If 項目番号 = 7.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　触線 "
            If 項目番号 = 10.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　すべり "
            If 項目番号 = 21.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　曲率 "
            If 項目番号 = 24.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　歯あたり "
            If 項目番号 = 22.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　アンダーカット "
            If 項目番号 = 34.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　データ出力 "
            If 項目番号 = 36.0# Then .TextBox8.Text &= vbCrLf & "　解析項目　： 　データ入力 "
            ' Blank line between the item name and the legend or settings.
            .TextBox8.Text &= vbCrLf
            '外型
            If 項目番号 = 32.0# Then
                ' Item 32 lists the same three parts and colours as item 7 below, but the strings
                ' are separate copies with different spacing, so editing one does not change the
                ' other.
                .TextBox8.Text &= vbCrLf & "【歯車と図の色】"
                .TextBox8.Text &= vbCrLf & "　ウォーム  ：　青 "
                .TextBox8.Text &= vbCrLf & "　ホイール　：　緑"
                .TextBox8.Text &= vbCrLf & "　基準ラック　：　黒"
            End If
            '設計基準
            If 項目番号 = 4.0# Then
                ' Item 4's legend is twelve fixed lines that read no dialog or text box, so this
                ' section cannot throw on bad input.
                .TextBox8.Text &= vbCrLf & "【設計基準と図の色】"
                .TextBox8.Text &= vbCrLf & "　設計基準点　： 　黒 "
                .TextBox8.Text &= vbCrLf & "　設計基準面　： 　マゼンタ"
                .TextBox8.Text &= vbCrLf & "　歯車中心垂直線　： 　マゼンタ"
                .TextBox8.Text &= vbCrLf & "　歯面法線　： 　赤"
                .TextBox8.Text &= vbCrLf & "　ピッチ平面　： 　シアン"
                .TextBox8.Text &= vbCrLf & "　相対速度線　： 　青"
                .TextBox8.Text &= vbCrLf & "　ピッチ円筒１　： 　青"
                .TextBox8.Text &= vbCrLf & "　ピッチ円筒１母線　： 　青"
                .TextBox8.Text &= vbCrLf & "　ピッチ円筒２　： 　緑"
                .TextBox8.Text &= vbCrLf & "　ピッチ円筒２母線　： 　緑"
                .TextBox8.Text &= vbCrLf & "　ピッチ円　： 　黒"

            End If
            '歯面基準
            If 項目番号 = 6.0# Then
                ' 歯面法線 is listed twice on purpose of layout: the first five lines belong to the
                ' 基礎平面１ group and the last five to the 基礎平面２ group.
                .TextBox8.Text &= vbCrLf & "【歯面基準と図の色】"
                .TextBox8.Text &= vbCrLf & "　基礎平面１　： 　青 "
                .TextBox8.Text &= vbCrLf & "　歯面法線　： 　赤"
                .TextBox8.Text &= vbCrLf & "　歯形接線　： 　青"
                .TextBox8.Text &= vbCrLf & "　基礎円筒１　： 　青"
                .TextBox8.Text &= vbCrLf & "　基礎円筒１母線　： 　青"
                .TextBox8.Text &= vbCrLf & "　基礎平面２　： 　緑 "
                .TextBox8.Text &= vbCrLf & "　歯面法線　： 　赤"
                .TextBox8.Text &= vbCrLf & "　歯形接線　： 　緑"
                .TextBox8.Text &= vbCrLf & "　基礎円筒２　： 　緑"
                .TextBox8.Text &= vbCrLf & "　基礎円筒２母線　： 　緑"
            End If
            '歯面
            If 項目番号 = 3.0# Then
                ' Item 3 is the only section that reads HomeDetailSettingsForm.Instance. The
                ' legend lines are fixed, and the two settings headings that follow are written
                ' whatever is checked.
                .TextBox8.Text &= vbCrLf & "【歯車と図の色】"
                .TextBox8.Text &= vbCrLf & "　ウォーム　： 　青 "
                .TextBox8.Text &= vbCrLf & "　（ウォーム左歯面）　： 　シアン "
                .TextBox8.Text &= vbCrLf & "　（ウォーム歯先面）　： 　赤 "
                .TextBox8.Text &= vbCrLf & "　ホイール　： 　緑"
                .TextBox8.Text &= vbCrLf & "　（ホイール上下歯形）　： 　マゼンタ"
                .TextBox8.Text &= vbCrLf & "　歯車１用基準ラック　： 　青"
                .TextBox8.Text &= vbCrLf & "　歯車２用基準ラック　： 　緑"
                ' This heading is written even when no flank-count button is checked, which leaves
                ' an empty section.
                .TextBox8.Text &= vbCrLf & "【歯面数】"
                ' Each radio button gets its own test. If none in a group is checked, that setting
                ' is left out of the report.
                If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　歯面数　： 　単歯面 "
                    ' The face-width choice is nested under RadioButton1, so RadioButton4 or
                    ' RadioButton5 is reported only when 単歯面 is also checked; with 複歯面 or 全歯面 it
                    ' is not reported.
                    If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then
                        .TextBox8.Text &= vbCrLf & "　単歯面歯幅　： 　自由"
                    End If
                    If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then
                        .TextBox8.Text &= vbCrLf & "　単歯面歯幅　：　 ピッチ歯幅"
                    End If
                End If
                ' The tests are sequential, not exclusive: every checked button among
                ' RadioButton1, 2 and 3 adds its own line.
                If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　歯面数　： 　複歯面"
                End If
                If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　歯面数　： 　全歯面"
                End If
                ' The display-method heading is also unconditional; RadioButton6, 7 and 8 each add
                ' a line only when checked.
                .TextBox8.Text &= vbCrLf & "【表示方法】"
                If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　表示方法　： 　外形表示 "
                End If
                If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　表示方法　： 　面表示－方法１"
                End If
                If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　表示方法　：　 面表示－方法２"
                End If

            End If
            '会線
            If 項目番号 = 5.0# Then
                ' Item 5 reads no dialog. The lines pair each contact line with its trace surface,
                ' and cyan marks the left-flank variants.
                .TextBox8.Text &= vbCrLf & "【項目と図の色】"
                .TextBox8.Text &= vbCrLf & "　会線　： 　赤 "
                .TextBox8.Text &= vbCrLf & "　ｳｫｰﾑとﾗｯｸの接触線　：　 青"
                .TextBox8.Text &= vbCrLf & "　（同上接触線/左歯面）　：　 シアン"
                .TextBox8.Text &= vbCrLf & "　ｳｫｰﾑとﾗｯｸの接触線軌跡面：青"
                .TextBox8.Text &= vbCrLf & "　（同上軌跡面/左歯面）　：　 シアン"
                .TextBox8.Text &= vbCrLf & "　ﾎｲｰﾙとﾗｯｸの接触線　：　 緑"
                .TextBox8.Text &= vbCrLf & "　ﾎｲｰﾙとﾗｯｸの接触線軌跡面：緑"
            End If
            '触線
            If 項目番号 = 7.0# Then
                ' Same entries as item 32's legend. The blank source lines between these appends
                ' add nothing to the output.
                .TextBox8.Text &= vbCrLf & "【歯車と図の色】"
                .TextBox8.Text &= vbCrLf & "　ウォーム　： 　青 "

                .TextBox8.Text &= vbCrLf & "　ホイール　： 　緑"

                .TextBox8.Text &= vbCrLf & "　基準ラック　： 　黒"
            End If
            'すべり
            If 項目番号 = 10.0# Then
                ' Item 10 reads DetailSettingsFormII.Instance as it stands at this call. The
                ' velocity and location lines depend only on which radio buttons are checked.
                .TextBox8.Text &= vbCrLf & "【詳細設定】"
                If DetailSettingsFormII.Instance.RadioButton9.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　選択速度　： 　速度１ "
                End If
                If DetailSettingsFormII.Instance.RadioButton10.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　選択速度　： 　速度２"
                End If
                If DetailSettingsFormII.Instance.RadioButton3.Checked = True Then ' （目的：相対速度）
                    .TextBox8.Text &= vbCrLf & "　選択速度　：　 相対速度"
                End If
                If DetailSettingsFormII.Instance.RadioButton1.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　選択場所　： 　設計基準点 "
                End If
                If DetailSettingsFormII.Instance.RadioButton2.Checked = True Then

                    ' The 会線 line is appended before TextBox1 is converted below. With Option
                    ' Strict Off the string-to-Double conversion is implicit, so non-numeric text
                    ' throws and leaves this line already in the report.
                    .TextBox8.Text &= vbCrLf & "　選択場所　： 　会線"
                    '表示数の取得
                    表示数 = DetailSettingsFormII.Instance.TextBox1.Text
                    ' The count is shown one higher than entered; for example "10" appears as 11.
                    .TextBox8.Text &= vbCrLf & "　表示数　： 　表示数　= " & (表示数 + 1)
                End If
                '表示係数
                表示倍率係数 = DetailSettingsFormII.Instance.TextBox3.Text '　（目的：表示倍率)
                ' TextBox3 was converted outside every radio check, so it must hold a number
                ' whenever item 10 is chosen. The value is printed from the Double, so "1.50"
                ' appears as 1.5, and the conversion follows the current culture's number format.
                .TextBox8.Text &= vbCrLf & "　表示倍率係数　： 　係数　= " & 表示倍率係数
            End If
            '曲率
            If 項目番号 = 21.0# Then
                ' Item 21 uses RadioButton4 to 8 for curvature and location. It shares TextBox1
                ' for the count with items 10 and 24, so one entry feeds all three reports.
                .TextBox8.Text &= vbCrLf & "【詳細設定】"
                If DetailSettingsFormII.Instance.RadioButton6.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　選択曲率　： 　曲率１ "
                End If
                If DetailSettingsFormII.Instance.RadioButton5.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　選択曲率　： 　曲率２"
                End If
                If DetailSettingsFormII.Instance.RadioButton4.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　選択曲率　：　 相対曲率"
                End If
                If DetailSettingsFormII.Instance.RadioButton7.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　選択場所　： 　設計基準点 "
                End If
                ' Same count rule as item 10: a TextBox1 value of "10" is reported as 11.
                If DetailSettingsFormII.Instance.RadioButton8.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　選択場所　： 　会線"
                    '表示数の取得
                    表示数 = DetailSettingsFormII.Instance.TextBox1.Text
                    .TextBox8.Text &= vbCrLf & "　表示数　： 　表示数　= " & (表示数 + 1)
                End If

                '倍率の取得 
                表示倍率 = DetailSettingsFormII.Instance.TextBox2.Text '　（目的：表示倍率)
                ' The TextBox2 read above is on DetailSettingsFormII, a separate control from the
                ' TextBox8 report box inside this With block.
                .TextBox8.Text &= vbCrLf & "　表示倍率　： 　倍率　= " & 表示倍率
                '方向の取得 
                npp = DetailSettingsFormII.Instance.TextBox4.Text
                ' npp was converted before this test, so a non-numeric TextBox4 throws even when
                ' RadioButton11 is off.
                If DetailSettingsFormII.Instance.RadioButton11.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　方向選択/任意：角度＝" & npp
                End If

                '分割係数の取得 
                設定値 = DetailSettingsFormII.Instance.TextBox5.Text
                ' 設定値 is shared scratch. Here it holds the split factor from TextBox5, converted
                ' before RadioButton12 is tested, so bad text throws even when that option is off.
                If DetailSettingsFormII.Instance.RadioButton12.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "方向選択/0-360度：分割係数＝" & 設定値
                End If
            End If
            '歯あたり
            If 項目番号 = 24.0# Then ' （目的：歯あたり）
                ' Item 24 repeats item 21's direction and split steps, but it also reads the
                ' clearance from DetailSettingsFormII.Instance.TextBox8, which is always
                ' converted.
                .TextBox8.Text &= vbCrLf & "【詳細設定】"
                If DetailSettingsFormII.Instance.RadioButton17.Checked = True Then ' （目的：歯面１）
                    .TextBox8.Text &= vbCrLf & "　選択歯面　： 　歯面１ "
                End If
                If DetailSettingsFormII.Instance.RadioButton18.Checked = True Then ' （目的：歯面２）
                    .TextBox8.Text &= vbCrLf & "　選択歯面　： 　歯面２"
                End If
                If DetailSettingsFormII.Instance.RadioButton15.Checked = True Then ' （目的：設計基準点）
                    .TextBox8.Text &= vbCrLf & "　選択場所　： 　設計基準点 "
                End If
                If DetailSettingsFormII.Instance.RadioButton16.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　選択場所　： 　会線"
                    '表示数の取得
                    表示数 = DetailSettingsFormII.Instance.TextBox1.Text
                    .TextBox8.Text &= vbCrLf & "　表示数　： 　表示数　= " & (表示数 + 1)
                End If
                'すきまの取得
                設定値 = CDbl(DetailSettingsFormII.Instance.TextBox8.Text)
                ' The clearance is printed before 設定値 is overwritten by TextBox5 a few lines
                ' later. Moving this append after that read would print the split factor instead.
                .TextBox8.Text &= vbCrLf & "　設定すきま　： 　すきま　= " & (設定値)

                '方向の取得
                npp = DetailSettingsFormII.Instance.TextBox4.Text
                ' This is the same TextBox4 angle as in item 21, converted before the
                ' RadioButton11 test.
                If DetailSettingsFormII.Instance.RadioButton11.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "　方向選択/任意：角度＝" & npp
                End If

                '分割係数の取得
                設定値 = DetailSettingsFormII.Instance.TextBox5.Text
                ' Items 21 and 24 both read the same TextBox5, so either item shows the same split
                ' factor.
                If DetailSettingsFormII.Instance.RadioButton12.Checked = True Then
                    .TextBox8.Text &= vbCrLf & "方向選択/0-360度：分割係数＝" & 設定値
                End If
            End If
            'アンダーカット
            If 項目番号 = 22.0# Then
                ' Item 22 reports only the wheel face width. CDbl throws on empty or non-numeric
                ' TextBox6 after this heading has already been appended.
                .TextBox8.Text &= vbCrLf & "【詳細設定】"
                'ホイール歯幅の取得
                Dim ホイール歯幅 As Double
                ホイール歯幅 = CDbl(DetailSettingsFormII.Instance.TextBox6.Text)
                ' The width passes through Double, so "30.0" prints as 30.
                .TextBox8.Text &= vbCrLf & "　ホイール歯幅　： 　" & ホイール歯幅
            End If

            '出力
            If 項目番号 = 34.0# Then
                ' Items 34 and 36 read DetailSettingsForm.Instance, not DetailSettingsFormII, and
                ' convert no text box, so only the radio states decide their lines.
                .TextBox8.Text &= vbCrLf & "【詳細設定】"
                ' On DetailSettingsForm, RadioButton2 selects 歯面１ and RadioButton1 selects 歯面２,
                ' the reverse of their numbering.
                If DetailSettingsForm.Instance.RadioButton2.Checked = True Then ' （目的：歯面１）
                    .TextBox8.Text &= vbCrLf & "　選択出力　： 　歯面１"
                End If
                If DetailSettingsForm.Instance.RadioButton1.Checked = True Then ' （目的：歯面２）
                    .TextBox8.Text &= vbCrLf & "　選択出力　：　 歯面２"
                End If
            End If

            '入力
            If 項目番号 = 36.0# Then
                ' The input choice uses RadioButton3 and RadioButton4; if neither is checked, only
                ' this heading appears.
                .TextBox8.Text &= vbCrLf & "【詳細設定】"
                ' For input, RadioButton4 is 歯面１ and RadioButton3 is 歯面２.
                If DetailSettingsForm.Instance.RadioButton4.Checked = True Then ' （目的：歯面１）
                    .TextBox8.Text &= vbCrLf & "　選択入力　： 　歯面１"
                End If
                If DetailSettingsForm.Instance.RadioButton3.Checked = True Then ' （目的：歯面２）
                    .TextBox8.Text &= vbCrLf & "　選択入力　：　 歯面２"
                End If
            End If


        End With
    End Sub

End Class
