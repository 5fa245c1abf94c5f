Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' ホームの 切り下げ（RB8）＋ 解析ＧＯ: 解析切り下げ.切り下げコントロール．
''' </summary>
Public Class 切り下げTests

    ' 窓の中のテキスト欄と選択（チェック・ラジオ）の控え．
    Private Shared Function 状態(ParamArray 窓 As Control()) As List(Of KeyValuePair(Of Control, Object))
        ' Walks the windows breadth-first through every nested container, recording each TextBox
        ' with its Text and each CheckBox or RadioButton with its Checked value, in visit order.
        Dim 結果 As New List(Of KeyValuePair(Of Control, Object))
        Dim 待ち As New Queue(Of Control)(窓)
        While 待ち.Count > 0
            Dim c = 待ち.Dequeue()
            For Each k As Control In c.Controls
                待ち.Enqueue(k)
            Next
            If TypeOf c Is TextBox Then 結果.Add(New KeyValuePair(Of Control, Object)(c, c.Text))
            If TypeOf c Is CheckBox Then 結果.Add(New KeyValuePair(Of Control, Object)(c, CType(c, CheckBox).Checked))
            If TypeOf c Is RadioButton Then 結果.Add(New KeyValuePair(Of Control, Object)(c, CType(c, RadioButton).Checked))
        End While
        Return 結果
    End Function

    Private Shared Sub 戻す(控え As List(Of KeyValuePair(Of Control, Object)))
        ' 選ばれていたラジオは最後に入れる．
        For Each p In 控え.OrderBy(Function(q) TypeOf q.Key Is RadioButton AndAlso CBool(q.Value))
            If TypeOf p.Key Is TextBox Then p.Key.Text = p.Value
            If TypeOf p.Key Is CheckBox Then CType(p.Key, CheckBox).Checked = p.Value
            If TypeOf p.Key Is RadioButton Then CType(p.Key, RadioButton).Checked = p.Value
        Next
    End Sub

    Private Shared Function 選択(控え As List(Of KeyValuePair(Of Control, Object))) As String()
        ' Keeps only check and radio entries, as Form.Control=value strings, so snapshots compare
        ' on selections while text such as the listing may differ.
        Return 控え.Where(Function(p) Not TypeOf p.Key Is TextBox).Select(Function(p) p.Key.FindForm().Name & "." & p.Key.Name & "=" & p.Value.ToString()).ToArray()
    End Function

    ' 一覧（図特性図.TextBox2）は設計の歯数 z2 = ψ·z1 の前後 ±2 の歯数ごとに，切り下げ指標が零になる
    ' 転位係数を示す．設計は食い違い軸（軸角 90°）のねじ歯車対: 中心距離 a，歯直角モジュール m，
    ' 歯直角圧力角 αn を保ったまま歯数を変えると，ウォームのねじれ角 θ が
    ' a = z1·m / (2·cosθ) + z2·m / (2·sinθ) から決まり，ホイールのねじれ角は β2 = 90° − θ．
    ' ホイールを創成する工具の歯末は歯元の 1.25·m なので，切り下げのない限界の転位は
    ' x = 1.25 − r2·sin²αt / m（r2 = z2·m / (2·cosβ2)，tanαt = tanαn / cosβ2）．
    ' 一覧は小数 3 桁で，プログラムは丸めた θ 等を読み直すので ±0.002 まで許す．
    ' 仕事は掃引で書き換えた設計と設定を元に戻す．
    <Fact>
    Public Sub 切り下げ_歯数ごとに指標零の転位係数を一覧する()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim d = 設計基本諸元設計.Instance
        ' 元 is taken before RB8 is chosen and 前 after it; Finally restores 前 and then 元, so the
        ' home window ends as it started.
        Dim 元 = 状態(ホ)
        ホ.RadioButton8.Checked = True
        Dim 前 = 状態(ホ, d, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance, DetailSettingsFormII.Instance)

        ' β2 = 90° − θ only holds at a shaft angle of 90.
        Assert.Equal("90", d.TextBox1.Text)
        Dim αn = CDbl(d.TextBox2.Text) * Math.PI / 180
        Dim z1 = CDbl(d.TextBox3.Text)
        Dim 設計 = {d.TextBox4.Text, d.TextBox5.Text, d.TextBox8.Text, d.TextBox15.Text}
        Dim a = CDbl(d.TextBox4.Text)
        Dim ψ = CDbl(d.TextBox5.Text)
        Dim m = CDbl(d.TextBox8.Text)
        Try
            ホ.Button2.PerformClick()

            Dim 歯数 = Regex.Matches(図特性図.Instance.TextBox2.Text, "歯数 = (\S+)")
            Dim 転位 = Regex.Matches(図特性図.Instance.TextBox2.Text, "転位 = (\S+)")
            Assert.Equal(5, 歯数.Count)
            Assert.Equal(5, 転位.Count)
            For k = 0 To 4
                ' With z1 = 1 and ψ = 30, for example, k = 0..4 gives z2 = 28, 29, 30, 31, 32.
                Dim z2 = (ψ - 2 + k) * z1
                ' θ を二分法で解く: 右辺は tan³θ = z2 / z1 で最小になり，そこから 90° まで増える．
                Dim 低 = Math.Atan((z2 / z1) ^ (1 / 3)), 高 = Math.PI / 2
                ' Sixty halvings narrow the bracket far below double precision; if a is under the
                ' minimum, every step lowers 高 and θ settles on the lower bound.
                For n = 1 To 60
                    Dim θ = (低 + 高) / 2
                    ' On this bracket the right side rises with θ, so exceeding a means θ is too
                    ' large.
                    If z1 * m / (2 * Math.Cos(θ)) + z2 * m / (2 * Math.Sin(θ)) > a Then 高 = θ Else 低 = θ
                Next
                Dim β2 = Math.PI / 2 - (低 + 高) / 2
                Dim αt = Math.Atan(Math.Tan(αn) / Math.Cos(β2))
                Dim r2 = z2 * m / (2 * Math.Cos(β2))
                ' Example: with αn = 20° and β2 = 0, αt = 20° and r2 = z2·m/2, so x = 1.25 −
                ' z2·sin²20°/2; for z2 = 30 that is 1.25 − 1.755 ≈ −0.505.
                Dim x = 1.25 - r2 * Math.Sin(αt) ^ 2 / m
                Assert.Equal(z2, CDbl(歯数(k).Groups(1).Value))
                Assert.InRange(CDbl(転位(k).Groups(1).Value), x - 0.002, x + 0.002)
            Next

            Assert.Equal(設計, {d.TextBox4.Text, d.TextBox5.Text, d.TextBox8.Text, d.TextBox15.Text})
            Assert.Equal(選択(前), 選択(状態(ホ, d, 設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance, DetailSettingsFormII.Instance)))
            Assert.Equal("歯数", 図特性図.Instance.Label22.Text)
            Assert.Equal("転位係数", 図特性図.Instance.Label3.Text)
        Finally
            戻す(前)
            戻す(元)
            各種コーション表示.Instance.Hide()
        End Try
    End Sub

    ' 特性図の倍率（図特性図 TextBox5，1～10）が範囲外なら 解析ＧＯ は断り，利用者の選んだ表示タイプは
    ' そのまま残る．
    <Fact>
    Public Sub 切り下げ_倍率が範囲外で断ったときは表示タイプを変えない()
        プログラム起動()
        Dim ホ = ホーム.Instance
        ' 図特性図 is included because the test writes its scale field TextBox5.
        Dim 元 = 状態(ホ, 設定表示設定.Instance, 図特性図.Instance)
        Try
            ホ.RadioButton8.Checked = True
            設定表示設定.Instance.RadioButton22.Checked = True
            図特性図.Instance.TextBox5.Text = "20"
            ホ.Button2.PerformClick()

            ' On refusal the out-of-range 20 is cleared from the field.
            Assert.Equal("", 図特性図.Instance.TextBox5.Text)
            Assert.True(設定表示設定.Instance.RadioButton22.Checked)
        Finally
            戻す(元)
            各種コーション表示.Instance.Hide()
        End Try
    End Sub
End Class
