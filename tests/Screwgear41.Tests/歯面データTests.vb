Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports System.Text
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' ホームの データ出力（RB15）・データ入力（RB14）・ＤＸＦ変換（RB29）＋ 解析ＧＯ: 歯面１ / 歯面１Ｂ が
''' 書く歯面データと，それを読む 歯面1入力 / LoadToothSurfaceFile / 解析データ変換.データ変換．
''' </summary>
Public Class 歯面データTests

    ''' <summary>
    ''' The data and DXF files written by the program are read back with this encoding.
    ''' </summary>
    Private Shared ReadOnly SJIS As Encoding = Encoding.GetEncoding("Shift_JIS")

    ' 解析ＧＯ を押す．仕事が開くファイル選択（モーダル）には，利用者のように次の名前を打って確定する
    ' （Mono では FileDialog は管理された窓）．
    Private Shared Sub 解析GO(ParamArray 名前() As String)
        ' One queued name is used for each file dialog, in order; an empty list makes every dialog
        ' close without a name.
        Dim 待ち As New Queue(Of String)(名前)
        ' A Windows Forms timer ticks on the UI thread, and it keeps ticking while the modal
        ' dialog runs its own message loop, so Tick can fill in the dialog while PerformClick
        ' below is blocked.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm" AndAlso f.Visible Then
                        Dim 非公開 = BindingFlags.NonPublic Or BindingFlags.Instance
                        ' The visible dialog form holds its FileDialog in the private owner field;
                        ' the file-name box and OK button are read from that object by reflection.
                        Dim d = f.GetType().GetField("owner", 非公開).GetValue(f)
                        ' Closing the dialog without a name cancels it; データ出力_取り消し relies on this
                        ' by passing no names.
                        If 待ち.Count = 0 Then f.Close() : Return
                        CType(GetType(FileDialog).GetField("fileNameComboBox", 非公開).GetValue(d), ComboBox).Text = 待ち.Dequeue()
                        CType(GetType(FileDialog).GetField("openSaveButton", 非公開).GetValue(d), Button).PerformClick()
                        Return
                    End If
                Next
            End Sub
        t.Start()
        Try
            ホーム.Instance.Button2.PerformClick()
        Finally
            ' Disposing the timer stops it, so it cannot answer dialogs opened by later tests.
            t.Dispose()
        End Try
        ' Every queued name must have been used; fewer dialogs than names leaves entries in the
        ' queue and fails here.
        Assert.Empty(待ち)
    End Sub

    ' 図解析図の 20 の図（歯車２は AnalysisDrawingFormB が PictureBox9–12, 17–20 に描く）の，白でない画素．
    Private Shared Function 図() As List(Of Boolean())
        ' The 20 masks follow PictureBox1–20 in order, so the index is the same when two snapshots
        ' are compared.
        Return Enumerable.Range(1, 20).Select(Function(i) 画素(CType(図解析図.Instance.Controls.Find("PictureBox" & i, True)(0), PictureBox).Image)).ToList()
    End Function

    Private Shared Function 画素(b As Bitmap) As Boolean()
        Dim 領域 = b.LockBits(New Rectangle(0, 0, b.Width, b.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        Dim 色(b.Width * b.Height - 1) As Integer
        ' With 32-bit pixels each row is Width·4 bytes and has no padding, so copying Width·Height
        ' integers covers the whole image.
        Marshal.Copy(領域.Scan0, 色, 0, 色.Length)
        b.UnlockBits(領域)
        Return 色.Select(Function(c) c <> Color.White.ToArgb()).ToArray()
    End Function

    ' データ行（コード 11 は曲線の始点，1 はそれに続く点）の X, Y, Z（欄 8, 10, 12）．
    Private Shared Function 点(行 As String()) As List(Of Double())
        ' The code (field 2) is kept as the fourth element so the DXF test can tell curve starts
        ' (11) from following points (1).
        Return 行.Select(Function(s) s.Split(","c)).Where(Function(f) f(2) = "11" OrElse f(2) = "1").
            Select(Function(f) New Double() {CDbl(f(8)), CDbl(f(10)), CDbl(f(12)), CDbl(f(2))}).ToList()
    End Function

    ' 設計は食い違い軸のねじ歯車対: 歯車１（ウォーム）は条数 z1，歯車２は z2 = ψ·z1，歯直角モジュール m，
    ' 歯直角圧力角 αn，ウォームのねじれ角 θ（軸から測る），ホイールは 90° − θ．ねじれ角 β の歯面は
    ' インボリュートねじ面: ピッチ円半径 r = z·m / (2·cosβ)，tanαt = tanαn / cosβ，基礎円半径
    ' rb = r·cosαt，リード L = 2π·r / tanβ．歯車の軸（Z）から半径 r，角 φ，軸方向 z の点は
    ' φ − inv(arccos(rb / r)) − 2π·z / L が一定（右ねじれの右歯面）．
    ' データ出力は歯面の外形線を 50 欄の行で書き，データ入力はそれを読んで同じ歯面を描く．
    <Fact>
    Public Sub データ出力_歯面を書きデータ入力が同じ歯面を描く()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 詳細 = DetailSettingsForm.Instance
        Dim d = 設計基本諸元設計.Instance
        Dim 元 = ホ.Panel2.Controls.OfType(Of RadioButton)().First(Function(r) r.Checked)
        Dim 元出力 = 詳細.RadioButton2.Checked, 元入力 = 詳細.RadioButton4.Checked
        Dim z1 = CDbl(d.TextBox3.Text), m = CDbl(d.TextBox8.Text), αn = CDbl(d.TextBox2.Text) * Math.PI / 180
        Dim θ = CDbl(d.TextBox6.Text) * Math.PI / 180
        Dim 名 As String = Nothing
        Try
            For 歯車 = 1 To 2
                名 = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User", "歯面" & StrConv(歯車, VbStrConv.Wide) & "外形データ", "試験.txt")
                ' The file is deleted first so the checks below read only what this run wrote.
                File.Delete(名)
                If 歯車 = 1 Then 詳細.RadioButton2.Checked = True : 詳細.RadioButton4.Checked = True
                If 歯車 = 2 Then 詳細.RadioButton1.Checked = True : 詳細.RadioButton3.Checked = True

                ホ.RadioButton15.Checked = True
                ホ.Button18.PerformClick()  ' 画面クリア
                ' 解析図タブの四つの図（PictureBox1–4）が最後に画面へ描いた絵（Paint の時の Image）．
                Dim 見える As New Dictionary(Of Object, Boolean())
                ' Each paint event overwrites the entry for its box, so the dictionary ends up
                ' holding the last image actually painted.
                Dim 記録 As PaintEventHandler = Sub(s, e) 見える(s) = 画素(CType(s, PictureBox).Image)
                Dim 四図 = Enumerable.Range(1, 4).Select(Function(i) CType(図解析図.Instance.Controls.Find("PictureBox" & i, True)(0), PictureBox)).ToList()
                四図.ForEach(Sub(p) AddHandler p.Paint, 記録)
                解析GO(名)
                四図.ForEach(Sub(p) RemoveHandler p.Paint, 記録)
                Dim 出力図 = 図()
                ' 出力の終わりに，四つの図はどれも新しい歯面を画面に見せている．
                For i = 0 To 3
                    ' The last painted image must match the final bitmap, so the four figures
                    ' cannot be left showing an older surface.
                    Assert.True(見える.ContainsKey(四図(i)) AndAlso 見える(四図(i)).SequenceEqual(出力図(i)), 四図(i).Name)
                Next
                Assert.Equal(名, 詳細.TextBox14.Text)
                Dim 行 = File.ReadAllLines(名, SJIS)
                ' 行は 50 欄，1 から続く行番号，"D="，コード．終わりはコード 9 の行と前後の空行．
                For n = 0 To 行.Length - 1
                    Dim f = 行(n).Split(","c)
                    Assert.Equal(50, f.Length)
                    Assert.Equal("D=", f(1))
                    ' Numbering is checked only up to the last three lines; the end-code line and
                    ' the blank rows around it must still have 50 fields and "D=".
                    If n < 行.Length - 3 Then Assert.Equal(CStr(n + 1), f(0))
                Next
                Assert.Equal({"9", "●終了"}, 行(行.Length - 2).Split(","c).Skip(2).Take(2).ToArray())

                Dim β = If(歯車 = 1, θ, Math.PI / 2 - θ)
                Dim z = If(歯車 = 1, z1, z1 * CDbl(d.TextBox5.Text))
                Dim r = z * m / (2 * Math.Cos(β))
                ' This computes rb = r·cosαt with tanαt = tanαn / cosβ; it is the base radius used
                ' for the involute angle below.
                Dim rb = r * Math.Cos(Math.Atan(Math.Tan(αn) / Math.Cos(β)))
                Dim 幅 = CDbl(If(歯車 = 1, d.TextBox11.Text, d.TextBox10.Text))
                Dim 点列 = 点(行)
                Assert.True(点列.Count > 100)
                Dim u0 As Double
                For k = 0 To 点列.Count - 1
                    Dim p = 点列(k)
                    Dim ρ = Math.Sqrt(p(0) ^ 2 + p(1) ^ 2)
                    Dim α = Math.Acos(rb / ρ)
                    ' 2π·z/L with L = 2π·r/tanβ reduces to z·tanβ/r, so u is the quantity the
                    ' header says stays constant on the flank.
                    Dim u = Math.Atan2(p(1), p(0)) - (Math.Tan(α) - α) - p(2) * Math.Tan(β) / r
                    If k = 0 Then u0 = u
                    ' IEEERemainder brings the difference into [−π, π], so a jump of 2π in Atan2
                    ' between points does not count as a deviation.
                    Assert.InRange(Math.IEEERemainder(u - u0, 2 * Math.PI), -0.001, 0.001)
                    ' Every point must lie within half the face width of the mid-plane z = 0.
                    Assert.InRange(Math.Abs(p(2)), 0, 幅 / 2 + 0.001)
                Next

                ホ.RadioButton14.Checked = True
                ホ.Button18.PerformClick()
                解析GO(名)
                ' Reading the file back must draw exactly the same 20 figures, pixel for pixel,
                ' that output drew.
                Assert.Equal(出力図, 図())
                File.Delete(名)
            Next
        Finally
            元.Checked = True
            If 元出力 Then 詳細.RadioButton2.Checked = True Else 詳細.RadioButton1.Checked = True
            If 元入力 Then 詳細.RadioButton4.Checked = True Else 詳細.RadioButton3.Checked = True
            File.Delete(名)
        End Try
    End Sub

    ' 左ねじれの歯車２では 歯面１Ｂ が右歯面・左歯面の選択を入れ替えて計算する．データ出力の保存先の
    ' 選択を取り消しても，その選択は元に戻る．
    <Fact>
    Public Sub データ出力_取り消しても歯面の選択は元のまま()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 詳細 = DetailSettingsForm.Instance
        Dim 歯 = 設定歯車設定.Instance
        Dim 元 = ホ.Panel2.Controls.OfType(Of RadioButton)().First(Function(r) r.Checked)
        Dim 元出力 = 詳細.RadioButton2.Checked, 元ねじれ = 歯.RadioButton55.Checked, 元歯面 = 歯.RadioButton36.Checked
        Try
            詳細.RadioButton1.Checked = True
            歯.RadioButton55.Checked = True
            歯.RadioButton36.Checked = True
            ホ.RadioButton15.Checked = True
            解析GO()
            ' After the cancelled save, the flank choice that 歯面１Ｂ swaps for a left-handed gear 2
            ' must be back to RadioButton36.
            Assert.True(歯.RadioButton36.Checked)
        Finally
            元.Checked = True
            If 元出力 Then 詳細.RadioButton2.Checked = True Else 詳細.RadioButton1.Checked = True
            If 元ねじれ Then 歯.RadioButton55.Checked = True Else 歯.RadioButton56.Checked = True
            If 元歯面 Then 歯.RadioButton36.Checked = True Else 歯.RadioButton35.Checked = True
        End Try
    End Sub

    ' ＤＸＦ変換（歯面１）はデータ出力のファイルを読み，コード 1 の行ごとに，その点と一つ前の点
    ' （コード 11 か 1 の行）を結ぶ LINE（始点 10/20/30，終点 11/21/31）を書き，ENDSEC, EOF で閉じる．
    <Fact>
    Public Sub DXF変換_データの隣り合う点をLINEで結ぶ()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 詳細 = DetailSettingsForm.Instance
        Dim 元 = ホ.Panel2.Controls.OfType(Of RadioButton)().First(Function(r) r.Checked)
        Dim 元出力 = 詳細.RadioButton2.Checked, 元変換 = 詳細.RadioButton21.Checked
        Dim 名 = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User", "歯面１外形データ", "試験.txt")
        Dim DXF = Path.ChangeExtension(名, "dxf")
        Try
            File.Delete(名) : File.Delete(DXF)
            詳細.RadioButton2.Checked = True
            ホ.RadioButton15.Checked = True
            解析GO(名)
            詳細.RadioButton21.Checked = True
            ホ.RadioButton29.Checked = True
            解析GO(名, DXF)

            Dim 点列 = 点(File.ReadAllLines(名, SJIS))
            Dim 線 = File.ReadAllLines(DXF, SJIS)
            Assert.Equal({"0", "SECTION", "2", "ENTITIES"}, 線.Take(4).ToArray())
            Assert.Equal({"0", "ENDSEC", "0", "EOF"}, 線.Skip(線.Length - 4).ToArray())
            ' DXF alternates group-code and value lines, so an entity starts at an even line k·2
            ' where the code is "0" and the value is "LINE".
            Dim LINE = Enumerable.Range(0, 線.Length \ 2).Where(Function(k) 線(2 * k) = "0" AndAlso 線(2 * k + 1) = "LINE").ToList()
            ' Index 0 is left out because it starts the first curve; each code-1 point joins the
            ' point just before it.
            Dim 結ぶ = Enumerable.Range(1, 点列.Count - 1).Where(Function(k) 点列(k)(3) = 1).ToList()
            Assert.Equal(結ぶ.Count, LINE.Count)
            For j = 0 To 結ぶ.Count - 1
                ' Each LINE entity takes 18 lines, with start coordinates at group codes 10/20/30
                ' and end coordinates at 11/21/31.
                Dim g = 線.Skip(2 * LINE(j)).Take(18).ToArray()
                Dim p = 点列(結ぶ(j)), q = 点列(結ぶ(j) - 1)
                Assert.Equal({"10", "20", "30", "11", "21", "31"}, {g(4), g(6), g(8), g(10), g(12), g(14)})
                ' The start is the current point p and the end is the previous point q.
                Assert.Equal({p(0), p(1), p(2), q(0), q(1), q(2)}, {CDbl(g(5)), CDbl(g(7)), CDbl(g(9)), CDbl(g(11)), CDbl(g(13)), CDbl(g(15))})
            Next
        Finally
            元.Checked = True
            If 元出力 Then 詳細.RadioButton2.Checked = True Else 詳細.RadioButton1.Checked = True
            If 元変換 Then 詳細.RadioButton21.Checked = True Else 詳細.RadioButton18.Checked = True
            File.Delete(名) : File.Delete(DXF)
        End Try
    End Sub
End Class
