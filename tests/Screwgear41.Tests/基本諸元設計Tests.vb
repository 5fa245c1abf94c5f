Imports Xunit

''' <summary>
''' 設計基本諸元設計の基本諸元設計（計算 Button1 → 基本諸元設計コントロール）．
''' </summary>
Public Class 基本諸元設計Tests

    ' 試用では軸間距離 b1 と回転比 ψ の欄が使えず，既定の 50, 20 にチェックが入ったまま．
    ' 基準点の位置 PV を 3 つ目に選ぶと，基準面の傾き θ とモジュール m が
    ' b1 = PV·(sinθ + ψ·cosθ) / sinθ，m = 2·PV·cosθ / z1 から決まる．
    <Fact>
    Public Sub 計算_軸間距離と回転比と基準点の位置から傾きとモジュールを解く()
        プログラム起動()
        ' 設計基本諸元設計.Instance is one shared form, so every field this test changes is put back in
        ' Finally; otherwise later tests would read altered design values.
        Dim f = 設計基本諸元設計.Instance
        Try
            ' Unchecking CheckBox5 and checking CheckBox4 changes which quantities are given, so
            ' the calculation solves for θ and m from PV instead of taking the module as an input.
            f.CheckBox5.Checked = False
            f.CheckBox4.Checked = True
            f.TextBox3.Text = "1"   ' ウォーム条数 z1
            f.TextBox7.Text = "25"  ' 基準点の位置 PV
            ' A nonempty value is placed here first, so the later empty-string assertion shows
            ' that the calculation cleared the field rather than just never touching it.
            f.TextBox25.Text = "1"  ' 前回の再設定範囲の候補（計算で消える）
            f.Button1.PerformClick()

            ' 50 = 25·(1 + 20·cotθ) → cotθ = 0.05
            Dim th = Math.Atan(1 / 0.05)
            Assert.Equal("", f.TextBox25.Text)
            ' Worked case: 50 = 25·(1 + 20·cotθ) gives cotθ = 0.05, so θ = atan(20) ≈ 87.138°, and
            ' m = 2·25·cosθ / 1 ≈ 2.497; the bounds allow ±0.01° and ±0.001.
            Assert.InRange(CDbl(f.TextBox6.Text), th * 180 / Math.PI - 0.01, th * 180 / Math.PI + 0.01)
            Assert.InRange(CDbl(f.TextBox8.Text), 2 * 25 * Math.Cos(th) - 0.001, 2 * 25 * Math.Cos(th) + 0.001)
            ' The two locked fields keep their defaults, which shows the calculation wrote only
            ' the unknowns.
            Assert.Equal("50", f.TextBox4.Text)
            Assert.Equal("20", f.TextBox5.Text)
        Finally
            ' 既定の設計（モジュール指定）に戻す
            f.CheckBox4.Checked = False
            ' The module-given state restored here is what 設計値 in 接触面等Tests reads through TextBox6
            ' and TextBox8, so these values must come back exactly.
            f.CheckBox5.Checked = True
            f.TextBox6.Text = "85.68"
            f.TextBox7.Text = "19.915"
            f.TextBox8.Text = "3"
        End Try
    End Sub

    ' 設計補助（TabPage4）の 変換→（Button20）は小数の角度を度・分・秒に直す: 10.35° = 10°21′0″．
    <Fact>
    Public Sub 設計補助_小数の角度を度分秒に直す()
        プログラム起動()
        Dim f = 設計基本諸元設計.Instance
        Dim 元 = f.TabControl1.SelectedTab
        Try
            f.TabControl1.SelectedTab = f.TabPage4
            f.TextBox36.Text = "10.35"
            f.Button20.PerformClick()
            ' 0.35° × 60 = 21′ with nothing left over, so the seconds field is 0.
            Assert.Equal({"10", "21", "0"}, {f.TextBox48.Text, f.TextBox50.Text, f.TextBox51.Text})
        Finally
            f.TabControl1.SelectedTab = 元
        End Try
    End Sub

    ' 設計補助 の 軸間距離の再設定（ＧＯ Button26）は設計の欄を同じ比で変える．計算で範囲外の欄が
    ' 消された後など，欄が空なら注意を出し，どの欄も変えない．
    <Fact>
    Public Sub 設計補助_再設定は空の欄があれば注意を出し何も変えない()
        プログラム起動()
        Dim f = 設計基本諸元設計.Instance
        Dim 元 = f.TabControl1.SelectedTab
        ' These are the five fields the reset scales; they are copied before any change so Finally
        ' can restore all of them.
        Dim 欄 = {f.TextBox4, f.TextBox7, f.TextBox8, f.TextBox11, f.TextBox10}
        Dim 値 = 欄.Select(Function(t) t.Text).ToArray()
        Try
            f.TabControl1.SelectedTab = f.TabPage4
            ' Only TextBox8 is blanked, and the assertion expects the other four unchanged, so any
            ' scaling done before the empty-field check would make the test fail.
            f.TextBox8.Text = ""
            f.TextBox35.Text = "60"
            f.Button26.PerformClick()
            Assert.True(各種コーション表示.Instance.Visible)
            Assert.Equal({値(0), 値(1), "", 値(3), 値(4)}, 欄.Select(Function(t) t.Text).ToArray())
        Finally
            For i = 0 To 4
                欄(i).Text = 値(i)
            Next
            f.TabControl1.SelectedTab = 元
            各種コーション表示.Instance.Hide()
        End Try
    End Sub

    ' 転位係数控と入替（Button19）は，転位係数の欄が空なら注意を出し，どの欄も変えない．
    <Fact>
    Public Sub 転位係数控と入替は空の欄があれば注意を出し何も変えない()
        プログラム起動()
        Dim f = 設計基本諸元設計.Instance
        Dim 欄 = {f.TextBox16, f.TextBox15, f.TextBox38, f.TextBox41}
        Dim 値 = 欄.Select(Function(t) t.Text).ToArray()
        Try
            f.TextBox16.Text = ""
            f.Button19.PerformClick()
            Assert.True(各種コーション表示.Instance.Visible)
            ' The blanked field stays empty and the other three keep their copied values, so the
            ' button must check for the empty field before writing anything.
            Assert.Equal({"", 値(1), 値(2), 値(3)}, 欄.Select(Function(t) t.Text).ToArray())
        Finally
            For i = 0 To 3
                欄(i).Text = 値(i)
            Next
            各種コーション表示.Instance.Hide()
        End Try
    End Sub
End Class
