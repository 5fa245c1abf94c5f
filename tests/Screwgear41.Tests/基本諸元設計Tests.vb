Imports Xunit

''' <summary>
''' 設計基本諸元設計の基本諸元設計（計算 Button1 → 基本諸元設計コントロール）．
''' </summary>
Public Class 基本諸元設計Tests

    ' 3-4-5（基準面の傾き，基準点の位置，モジュール）の選定では，ウォーム条数 z1 と合わせて
    ' m = 2·PV·cosθ / z1 が決まってしまい，軸間距離 b1 と回転比 ψ は
    ' b1 = PV·(sinθ + ψ·cosθ) / sinθ の一式しか残らない．基本諸元設計はこの組で何も解かず（9000），
    ' 入力された諸元をそのまま残す（試用では b1, ψ の欄は使えず初期値 50, 20 のまま）．
    <Fact>
    Public Sub 計算_345選定は入力された諸元を残す()
        ' プログラムは System フォルダを入口のアセンブリの横に探す．この exe を入口にし，
        ' 試用の初回起動でキーが書くライセンスファイルを置く．
        AppDomain.CurrentDomain.ExecuteAssembly(GetType(基本諸元設計Tests).Assembly.Location)
        Dim sys = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "System")
        IO.Directory.CreateDirectory(sys)
        IO.File.WriteAllText(IO.Path.Combine(sys, "System Data.txt"), "test" & vbCrLf & "a" & vbCrLf)

        Dim f = 設計基本諸元設計.Instance
        f.MdiParent.Show() ' 起動と同じく MDIParent1 を出す（その Load がホームを出し，試用の制限をかける）
        f.CheckBox1.Checked = False
        f.CheckBox2.Checked = False
        f.CheckBox3.Checked = True
        f.CheckBox4.Checked = True
        f.CheckBox5.Checked = True
        f.TextBox3.Text = "1"      ' ウォーム条数 z1
        f.TextBox6.Text = "85.68"  ' 基準面の傾き θ [deg]
        f.TextBox7.Text = "19.915" ' 基準点の位置 PV
        f.TextBox8.Text = "3"      ' 歯直角モジュール m
        f.TextBox25.Text = "1"     ' 前回の再設定範囲の候補（計算で消える）
        f.Button1.PerformClick()

        Dim th = 85.68 * Math.PI / 180
        Dim b1 = 19.915 * (Math.Sin(th) + 20 * Math.Cos(th)) / Math.Sin(th)
        Dim m = 2 * 19.915 * Math.Cos(th) / 1
        Assert.Equal("", f.TextBox25.Text)
        Assert.Equal("20", f.TextBox5.Text)
        Assert.Equal("85.68", f.TextBox6.Text)
        Assert.Equal("19.915", f.TextBox7.Text)
        Assert.InRange(CDbl(f.TextBox4.Text), b1 - 0.01, b1 + 0.01)
        Assert.InRange(CDbl(f.TextBox8.Text), m - 0.01, m + 0.01)
    End Sub
End Class

Module 入口
    ' 上の ExecuteAssembly のための空の入口．
    Sub Main()
    End Sub
End Module
