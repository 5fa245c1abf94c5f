' Writes a plain-text summary of the current analysis settings into TextBox4 of 図解析図.Instance.
' AnalysisItems reads the analysis code from the array returned by ホーム.Instance.解析設定(). It appends
' a heading and the item name for that code, then a section that depends on the code. That section
' is either a fixed color legend for the figure or the current choices read from radio buttons and
' text boxes on HomeDetailSettingsForm, DetailSettingsFormII and DetailSettingsForm. The settings
' forms are only read and never changed, so they must already hold their values when this runs.
Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every write goes through Text += on TextBox4, so earlier content stays and each call adds
    ''' another summary below it. A code with no matching block still writes the heading and a blank
    ''' line.
    ''' </summary>
    Public Sub AnalysisItems()   '設計諸元 20/10/20

        Dim i, ghw, ghj, ghh, ghq, ghr As Double
        ' The 61-element size does not last: the assignment below makes w refer to whatever array
        ' 解析設定 returns, so only that array's length matters and it must have an index 5.
        Dim w(60) As Double

        w = ホーム.Instance.解析設定()

        ' The analysis code is held as a Double and tested for exact equality with whole numbers.
        ' A value such as 3.5, or any code other than 32, 4, 6, 3, 5, 7, 10, 21, 24, 22, 34 or 36,
        ' matches no item name.
        i = w(5)

        図解析図.Instance.TextBox4.Text += vbCrLf & "【解析項目】"

        ' These are separate If statements rather than ElseIf, but i holds one value, so at most
        ' one item name is written.
        If i = 32 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　外形 "
        End If
        If i = 4 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　設計基準 "
        End If
        If i = 6 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　歯面基準 "
        End If
        If i = 3 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　歯面 "
        End If
        If i = 5 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　会線 "
        End If
        If i = 7 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　触線 "
        End If
        If i = 10 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　すべり "
        End If
        If i = 21 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　曲率 "
        End If
        If i = 24 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　歯あたり "
        End If
        If i = 22 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　アンダーカット "
        End If
        If i = 34 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　データ出力 "
        End If
        If i = 36 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "　解析項目　： 　データ入力 "
        End If
        図解析図.Instance.TextBox4.Text += vbCrLf

        ' The second group of blocks tests the same codes again to add the section that belongs to
        ' the chosen item. Codes 32 and 7 write the same gear color legend.
        If i = 32 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ウォーム  ：　青 "
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ホイール　：　緑"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　基準ラック　：　黒"
        End If

        If i = 4 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【設計基準と図の色】"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　設計基準点　： 　黒 "
            図解析図.Instance.TextBox4.Text += vbCrLf & "　設計基準面　： 　マゼンタ"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　歯車中心垂直線　： 　マゼンタ"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ピッチ平面　： 　シアン"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　相対速度線　： 　青"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ピッチ円筒１　： 　青"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ピッチ円筒１母線　： 　青"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ピッチ円筒２　： 　緑"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ピッチ円筒２母線　： 　緑"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ピッチ円　： 　黒"
        End If

        If i = 6 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【歯面基準と図の色】"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　基礎平面１　： 　青 "
            図解析図.Instance.TextBox4.Text += vbCrLf & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　歯形接線　： 　青"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　基礎円筒１　： 　青"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　基礎円筒１母線　： 　青"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　基礎平面２　： 　緑 "
            図解析図.Instance.TextBox4.Text += vbCrLf & "　歯面法線　： 　赤"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　歯形接線　： 　緑"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　基礎円筒２　： 　緑"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　基礎円筒２母線　： 　緑"
        End If

        If i = 3 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ウォーム　： 　青 "
            図解析図.Instance.TextBox4.Text += vbCrLf & "　（ウォーム左歯面）　： 　シアン "
            図解析図.Instance.TextBox4.Text += vbCrLf & "　（ウォーム歯先面）　： 　赤 "
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ホイール　： 　緑"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　（ホイール上下歯形）　： 　マゼンタ"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　歯車１用基準ラック　： 　青"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　歯車２用基準ラック　： 　緑"
            '20-09-10
            図解析図.Instance.TextBox4.Text += vbCrLf & "【歯面数】"
            ' The two width options, RadioButton4 and RadioButton5, are only read when
            ' RadioButton1 is checked. With RadioButton2 or RadioButton3 they are ignored. If none
            ' of the three is checked, the heading has no line under it.
            If HomeDetailSettingsForm.Instance.RadioButton1.Checked = True Then  '単歯面
                図解析図.Instance.TextBox4.Text += vbCrLf & "　歯面数　： 　単歯面 "
                If HomeDetailSettingsForm.Instance.RadioButton4.Checked = True Then  '単歯面　自由
                    図解析図.Instance.TextBox4.Text += vbCrLf & "　単歯面歯幅　： 　自由"
                End If
                If HomeDetailSettingsForm.Instance.RadioButton5.Checked = True Then  '単歯面　ピッチ歯幅
                    図解析図.Instance.TextBox4.Text += vbCrLf & "　単歯面歯幅　：　 ピッチ歯幅"
                End If
            End If
            If HomeDetailSettingsForm.Instance.RadioButton2.Checked = True Then  '複歯面
                図解析図.Instance.TextBox4.Text += vbCrLf & "　歯面数　： 　複歯面"
            End If
            If HomeDetailSettingsForm.Instance.RadioButton3.Checked = True Then  '全歯面
                図解析図.Instance.TextBox4.Text += vbCrLf & "　歯面数　： 　全歯面"
            End If

            '20-09-08
            図解析図.Instance.TextBox4.Text += vbCrLf & "【表示方法】"
            ' Each display option gets its own independent check. If more than one of
            ' RadioButton6–8 were checked, each would add a line; if none is, nothing follows the
            ' heading.
            If HomeDetailSettingsForm.Instance.RadioButton6.Checked = True Then  '外形表示
                図解析図.Instance.TextBox4.Text += vbCrLf & "　表示方法　： 　外形表示 "
            End If
            If HomeDetailSettingsForm.Instance.RadioButton7.Checked = True Then  '面表示－方法１
                図解析図.Instance.TextBox4.Text += vbCrLf & "　表示方法　： 　面表示－方法１"
            End If
            If HomeDetailSettingsForm.Instance.RadioButton8.Checked = True Then  '面表示－方法２
                図解析図.Instance.TextBox4.Text += vbCrLf & "　表示方法　：　 面表示－方法２"
            End If
        End If

        If i = 5 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【項目と図の色】"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　会線　： 　赤 "
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ｳｫｰﾑとﾗｯｸの接触線　：　 青"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　（同上接触線/左歯面）　：　 シアン"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ｳｫｰﾑとﾗｯｸの接触線軌跡面：青"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　（同上軌跡面/左歯面）　：　 シアン"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ﾎｲｰﾙとﾗｯｸの接触線　：　 緑"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ﾎｲｰﾙとﾗｯｸの接触線軌跡面：緑"
        End If

        If i = 7 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【歯車と図の色】"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ウォーム　： 　青 "
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ホイール　： 　緑"
            図解析図.Instance.TextBox4.Text += vbCrLf & "　基準ラック　： 　黒"
        End If

        If i = 10 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【詳細設定】"
            ' Speed choice (RadioButton9, 10, 3) and location choice (RadioButton1, 2) are checked
            ' separately, so one line from each group can appear.
            If DetailSettingsFormII.Instance.RadioButton9.Checked = True Then  ''速度１　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択速度　： 　速度１ "
            End If
            If DetailSettingsFormII.Instance.RadioButton10.Checked = True Then  ''速度２　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択速度　： 　速度２"
            End If
            If DetailSettingsFormII.Instance.RadioButton3.Checked = True Then  ''相対速度　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択速度　：　 相対速度"
            End If
            If DetailSettingsFormII.Instance.RadioButton1.Checked = True Then  ''設計基準　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If DetailSettingsFormII.Instance.RadioButton2.Checked = True Then  ''会線　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択場所　： 　会線"
                ' The Text string is converted to Double implicitly, so TextBox1 must hold a
                ' number. The shown count is that number plus one: "9" appears as 10. Code 21 and
                ' code 24 use the same rule.
                ghw = DetailSettingsFormII.Instance.TextBox1.Text
                図解析図.Instance.TextBox4.Text += vbCrLf & "　表示数　： 　表示数　= " & ghw + 1
            End If
            ' TextBox3 is read whether or not a location is chosen, so it must always convert to a
            ' number when code 10 is active.
            ghj = DetailSettingsFormII.Instance.TextBox3.Text
            図解析図.Instance.TextBox4.Text += vbCrLf & "　表示倍率係数　： 　係数　= " & ghj   '20-09-23
        End If

        If i = 21 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【詳細設定】"
            If DetailSettingsFormII.Instance.RadioButton6.Checked = True Then  ''曲率１　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択曲率　： 　曲率１ "
            End If
            If DetailSettingsFormII.Instance.RadioButton5.Checked = True Then  ''曲率２　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択曲率　： 　曲率２"
            End If
            If DetailSettingsFormII.Instance.RadioButton4.Checked = True Then  ''相対曲率　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択曲率　：　 相対曲率"
            End If
            If DetailSettingsFormII.Instance.RadioButton7.Checked = True Then  ''設計基準　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            ' RadioButton8 plays the same role for code 21 that RadioButton2 plays for code 10,
            ' and it shares TextBox1 for the count.
            If DetailSettingsFormII.Instance.RadioButton8.Checked = True Then
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択場所　： 　会線"
                ghw = DetailSettingsFormII.Instance.TextBox1.Text
                図解析図.Instance.TextBox4.Text += vbCrLf & "　表示数　： 　表示数　= " & ghw + 1
            End If
            ' The scale factor comes from TextBox2 here, while code 10 uses TextBox3.
            ghh = DetailSettingsFormII.Instance.TextBox2.Text
            図解析図.Instance.TextBox4.Text += vbCrLf & "　表示倍率　： 　倍率　= " & ghh
            ' ghr is converted from TextBox4 before RadioButton11 is tested. The text must
            ' therefore be numeric even when the arbitrary-direction option is not selected.
            ghr = DetailSettingsFormII.Instance.TextBox4.Text
            If DetailSettingsFormII.Instance.RadioButton11.Checked = True Then  ''方向選択/任意
                図解析図.Instance.TextBox4.Text += vbCrLf & "　方向選択/任意：角度＝" & ghr
            End If
            ' ghq is read from TextBox5 ahead of the RadioButton12 check in the same way. Only the
            ' value is printed; it is not validated against the 0–360 range in the label.
            ghq = DetailSettingsFormII.Instance.TextBox5.Text
            If DetailSettingsFormII.Instance.RadioButton12.Checked = True Then  ''方向選択/0-360度
                図解析図.Instance.TextBox4.Text += vbCrLf & "方向選択/0-360度：分割係数＝" & ghq
            End If
        End If

        ' Code 24 repeats the direction lines of code 21. It uses the same RadioButton11/12 and
        ' TextBox4/5, so both items report the same direction settings.
        If i = 24 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【詳細設定】"
            If DetailSettingsFormII.Instance.RadioButton17.Checked = True Then  ''歯面１
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択歯面　： 　歯面１ "
            End If
            If DetailSettingsFormII.Instance.RadioButton18.Checked = True Then  ''歯面２
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択歯面　： 　歯面２"
            End If
            If DetailSettingsFormII.Instance.RadioButton15.Checked = True Then  ''設計基準　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択場所　： 　設計基準点 "
            End If
            If DetailSettingsFormII.Instance.RadioButton16.Checked = True Then  ''会線　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択場所　： 　会線"
                ghw = DetailSettingsFormII.Instance.TextBox1.Text
                図解析図.Instance.TextBox4.Text += vbCrLf & "　表示数　： 　表示数　= " & ghw + 1
            End If
            ' ghr first carries the clearance from TextBox8 and is written at once. It is then
            ' reused for the angle, so this line must stay before the next assignment.
            ghr = DetailSettingsFormII.Instance.TextBox8.Text
            図解析図.Instance.TextBox4.Text += vbCrLf & "　設定すきま　： 　すきま　= " & ghr
            ' This overwrites the clearance already printed with the TextBox4 angle used just
            ' below.
            ghr = DetailSettingsFormII.Instance.TextBox4.Text
            If DetailSettingsFormII.Instance.RadioButton11.Checked = True Then  ''方向選択/任意
                図解析図.Instance.TextBox4.Text += vbCrLf & "　方向選択/任意：角度＝" & ghr
            End If
            ghq = DetailSettingsFormII.Instance.TextBox5.Text
            If DetailSettingsFormII.Instance.RadioButton12.Checked = True Then  ''方向選択/0-360度
                図解析図.Instance.TextBox4.Text += vbCrLf & "方向選択/0-360度：分割係数＝" & ghq
            End If
        End If

        ' The wheel face width in TextBox6 goes through a Double conversion, so it is printed in
        ' Double form, for example "20.0" appears as 20.
        If i = 22 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【詳細設定】"
            ghr = DetailSettingsFormII.Instance.TextBox6.Text
            図解析図.Instance.TextBox4.Text += vbCrLf & "　ホイール歯幅　： 　" & ghr
        End If

        ' The output face label comes from DetailSettingsForm. RadioButton2 writes face 1 and
        ' RadioButton1 writes face 2, so the labels follow these specific buttons, not their
        ' numbering.
        If i = 34 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【詳細設定】"
            If DetailSettingsForm.Instance.RadioButton2.Checked = True Then  ''歯面１　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択出力　： 　歯面１"
            End If
            If DetailSettingsForm.Instance.RadioButton1.Checked = True Then  ''歯面２　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択出力　：　 歯面２"
            End If
        End If

        ' The input choice uses RadioButton4 for face 1 and RadioButton3 for face 2 on the same
        ' form. If neither is checked, the section ends with just its heading.
        If i = 36 Then
            図解析図.Instance.TextBox4.Text += vbCrLf & "【詳細設定】"
            If DetailSettingsForm.Instance.RadioButton4.Checked = True Then  ''歯面１　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択入力　： 　歯面１"
            End If
            If DetailSettingsForm.Instance.RadioButton3.Checked = True Then  ''歯面２　選択
                図解析図.Instance.TextBox4.Text += vbCrLf & "　選択入力　：　 歯面２"
            End If
        End If

    End Sub
End Class
