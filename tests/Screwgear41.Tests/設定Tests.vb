Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' ホームの 解析ＧＯ が設定窓（HomeDetailSettingsForm，設定表示設定，設定歯車設定）の値を使うこと．
''' </summary>
Public Class 設定Tests

    ' 白でない画素の数．
    Private Shared Function 描点数(p As PictureBox) As Integer
        ' Every pixel that is not exactly white counts, including axes and labels.
        Dim b = CType(p.Image, Bitmap)
        Dim 白 = Color.White.ToArgb()
        Dim n = 0
        For y = 0 To b.Height - 1
            For x = 0 To b.Width - 1
                If b.GetPixel(x, y).ToArgb() <> 白 Then n += 1
            Next
        Next
        Return n
    End Function

    Private Shared Function 解析図(i As Integer) As PictureBox
        ' Find searches nested containers as well; the first match is converted to PictureBox on
        ' return.
        Return 図解析図.Instance.Controls.Find("PictureBox" & i, True)(0)
    End Function

    ' 外形（RB25）: ホーム詳細設定Ⅰ の CheckBox27 ウォーム / CheckBox26 ホイール が外形と外形Ｂを選ぶ．
    ' 歯車１図（PictureBox13）はウォーム，歯車２図（PictureBox17）はホイールを描く．
    <Fact>
    Public Sub 外形_ホイールを外すと歯車２図にホイールが描かれない()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 詳細 = HomeDetailSettingsForm.Instance
        ホ.RadioButton25.Checked = True
        Try
            ホ.Button18.PerformClick()  ' 画面クリア
            ホ.Button2.PerformClick()
            Dim ウォーム = 描点数(解析図(13))
            ' These counts, taken with both gears enabled, are the baselines for the run without
            ' the wheel.
            Dim ホイール = 描点数(解析図(17))

            詳細.CheckBox26.Checked = False
            ホ.Button18.PerformClick()
            ホ.Button2.PerformClick()
            Assert.Equal(ウォーム, 描点数(解析図(13)))
            ' At least one pixel remains because the axes are still drawn; at most 3/4 of the
            ' earlier count shows the wheel outline was left out.
            Assert.InRange(描点数(解析図(17)), 1, ホイール * 3 \ 4)  ' 座標軸だけ
        Finally
            詳細.CheckBox26.Checked = True
        End Try
    End Sub

    ' 解析ＧＯ は表示設定の倍率（TextBox1–5，0.1～100，両端を含む）を確かめ，範囲外なら欄を消して
    ' 注意を出し，解析をしない．
    <Fact>
    Public Sub 解析GO_表示設定の倍率が範囲外なら注意を出し何も描かない()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 表示 = 設定表示設定.Instance
        Dim 元 = 表示.TextBox2.Text
        ホ.RadioButton25.Checked = True
        Try
            ホ.Button18.PerformClick()
            表示.TextBox2.Text = "0.09"
            ホ.Button2.PerformClick()
            Assert.True(各種コーション表示.Instance.Visible)
            Assert.Equal("表示設定ウォーム第1変数倍率を有効範囲内で入力してください．", 各種コーション表示.Instance.Label1.Text)
            Assert.Equal("", 表示.TextBox2.Text)
            ' The screen was cleared before, so all 20 figures stay blank when the analysis is
            ' refused.
            For i = 1 To 20
                Assert.Equal(0, 描点数(解析図(i)))
            Next

            表示.TextBox2.Text = "0.1"
            ホ.Button2.PerformClick()
            Assert.True(描点数(解析図(1)) > 0)
        Finally
            表示.TextBox2.Text = 元
            各種コーション表示.Instance.Hide()
        End Try
    End Sub

    ' 諸量（RB35）の 量 の報告と 歯面（RB5）の図説明: ウォームの基礎円筒上のねじれ角 βb1 と進み角
    ' γb1 = 90° − βb1 は大きさで示し，左ねじれ（設定歯車設定 RB55）でも右ねじれ（RB56）と同じ値になる．
    <Fact>
    Public Sub 諸量と歯面_左ねじれでも基礎円筒上の進み角は90度からねじれ角を引いた値()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 歯車 = 設定歯車設定.Instance
        Try
            ' Each pair holds the radio button that picks the analysis and the text box where that
            ' analysis prints βb1 and γb1.
            For Each 解析 In {(ホ.RadioButton35, 設計諸元設計.Instance.TextBox76), (ホ.RadioButton5, 図解析図.Instance.TextBox2)}
                ' The regex takes the token after "name =" and converts it with CDbl; a missing
                ' name would give an empty string and make CDbl throw.
                Dim 値 = Function(名 As String) CDbl(System.Text.RegularExpressions.Regex.Match(解析.Item2.Text, 名 & "\s*=\s*(\S+)").Groups(1).Value)
                解析.Item1.Checked = True
                歯車.RadioButton56.Checked = True
                ホ.Button2.PerformClick()
                Dim 右 = {値("βｂ1"), 値("γｂ1")}
                歯車.RadioButton55.Checked = True
                ホ.Button2.PerformClick()
                ' A left-handed gear must report the same magnitudes as a right-handed one, with
                ' no negative angles.
                Assert.Equal(右, {値("βｂ1"), 値("γｂ1")})
                Assert.InRange(右(0), 0.001, 89.999)
                ' Example: βb1 = 85.000 gives γb1 = 5.000; the comparison uses three decimal
                ' places.
                Assert.Equal(90 - 右(0), 右(1), 3)
            Next
        Finally
            歯車.RadioButton56.Checked = True
            ホ.RadioButton25.Checked = True
        End Try
    End Sub
End Class
