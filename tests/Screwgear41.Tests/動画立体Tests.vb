Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' ホームの 動画制作（RB19）/ 動画再生（RB13）と 立体制作（RB1）/ 立体再生（RB2）＋ 解析ＧＯ．
''' 保存先はホーム詳細設定Ⅲの データ５（動画 RB15，立体 RB7）で，ほかのテストは使わない．
''' 表示タイプは 歯車諸元（転位あり）．表示精度の倍率（設定表示設定 TextBox2/3 ウォーム，TextBox5/4
''' ホイール）は利用者と同じく下限の 0.1 に下げる: 歯面の曲線数と点数がそれぞれ 1/10 になり，
''' 動画制作は約 5 秒で済む．
''' </summary>
Public Class 動画立体Tests

    ' 窓の中のテキスト欄と選択（チェック・ラジオ）の控え．
    Private Shared Function 状態(ParamArray 窓 As Control()) As List(Of KeyValuePair(Of Control, Object))
        ' Breadth-first over all nested controls, recording each TextBox's Text and each
        ' CheckBox's or RadioButton's Checked value.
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
        ' Checked radios are restored last, so setting them True clears any sibling left checked.
        For Each p In 控え.OrderBy(Function(q) TypeOf q.Key Is RadioButton AndAlso CBool(q.Value))
            If TypeOf p.Key Is TextBox Then p.Key.Text = p.Value
            If TypeOf p.Key Is CheckBox Then CType(p.Key, CheckBox).Checked = p.Value
            If TypeOf p.Key Is RadioButton Then CType(p.Key, RadioButton).Checked = p.Value
        Next
    End Sub

    Private Shared Function 値(控え As List(Of KeyValuePair(Of Control, Object))) As String()
        ' Includes text entries too, so a changed value in any field, not just a selection, makes
        ' two snapshots differ.
        Return 控え.Select(Function(p) p.Key.FindForm().Name & "." & p.Key.Name & "=" & p.Value.ToString()).ToArray()
    End Function

    Private Shared Function 設定窓() As Control()
        Return {設定表示設定.Instance, 設定歯車設定.Instance, HomeDetailSettingsForm.Instance, DetailSettingsForm.Instance, 設計基本諸元設計.Instance}
    End Function

    ' 解析ＧＯ の前の設定: 歯車諸元，表示精度 0.1，保存先 データ５．
    Private Shared Function 準備(選択 As RadioButton) As List(Of KeyValuePair(Of Control, Object))
        ' The snapshot is taken before any change, so the caller's Finally undoes both 準備's edits
        ' and the home mode chosen later in the test.
        Dim 元 = 状態(ホーム.Instance, 解析動画.Instance, 解析立体.Instance)
        元.AddRange(状態(設定窓()))
        Dim 表示 = 設定表示設定.Instance
        表示.RadioButton22.Checked = True
        For Each t In {表示.TextBox2, 表示.TextBox3, 表示.TextBox4, 表示.TextBox5}
            t.Text = "0.1"
        Next
        DetailSettingsForm.Instance.RadioButton15.Checked = True
        DetailSettingsForm.Instance.RadioButton7.Checked = True
        選択.Checked = True
        Return 元
    End Function

    Private Shared Function 空の保存先(名 As String) As String
        ' The folder sits under the application's base directory; Directory.GetFiles throws if it
        ' is missing, and every file but .gitkeep is deleted so later checks see only what this
        ' run writes.
        Dim d = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "User", 名, "データ５")
        For Each f In Directory.GetFiles(d)
            If Path.GetFileName(f) <> ".gitkeep" Then File.Delete(f)
        Next
        Return d
    End Function

    Private Shared Function 画素(img As Image) As Integer()
        ' Copying into a new Bitmap and locking it as 32bpp ARGB gives one Integer per pixel
        ' whatever the source format, so images compare value by value; at 4 bytes per pixel rows
        ' have no padding, so width·height values cover the whole image.
        Using b As New Bitmap(img)
            Dim d = b.LockBits(New Rectangle(0, 0, b.Width, b.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
            Dim a(b.Width * b.Height - 1) As Integer
            Runtime.InteropServices.Marshal.Copy(d.Scan0, a, 0, a.Length)
            b.UnlockBits(d)
            Return a
        End Using
    End Function

    Private Shared Function 画素(ファイル As String) As Integer()
        ' Reading the bytes first leaves the file unlocked, unlike Image.FromFile, so a later run
        ' can overwrite the frames.
        Using img = Image.FromStream(New MemoryStream(File.ReadAllBytes(ファイル)))
            Return 画素(img)
        End Using
    End Function

    ' 歯面データ: Shift_JIS の 50 欄の行，区分（欄 2）1 と 11 が点で X, Y, Z は欄 8, 10, 12，区分 9 で終わる．
    ' 点は歯車の静止座標系（Z が歯車の軸）にあり，歯面は歯元円 r − (1.25 − x)·mn から歯先円
    ' r + (1 + x)·mn（r は基準円半径，x は転位係数）までで，基準円をまたぐ．歯幅 b の中で |Z| ≤ b/2．
    ' 設計の欄は丸めた値なので 0.01 mm まで許す．
    Private Shared Sub 歯面を確かめる(ファイル As String, r As Double, mn As Double, x As Double, b As Double)
        Dim 行 = File.ReadAllLines(ファイル, System.Text.Encoding.GetEncoding("Shift_JIS")).Select(Function(l) l.Split(","c)).ToArray()
        ' Every line must split into exactly 50 fields, at least one line must be a terminator,
        ' and there must be more than 50 point lines.
        Assert.All(行, Sub(欄) Assert.Equal(50, 欄.Length))
        Assert.Contains(行, Function(欄) 欄(2) = "9")
        Dim 点 = 行.Where(Function(欄) 欄(2) = "1" OrElse 欄(2) = "11").ToArray()
        Assert.True(点.Length > 50, ファイル)
        ' The radius uses X and Y only, since Z runs along the gear axis.
        Dim 半径 = 点.Select(Function(欄) Math.Sqrt(CDbl(欄(8)) ^ 2 + CDbl(欄(10)) ^ 2)).ToArray()
        Assert.InRange(半径.Min(), r - (1.25 - x) * mn - 0.01, r)
        ' Example: r = 20, mn = 2, x = 0 puts the smallest radius in [17.49, 20] and the largest
        ' in [20, 22.01].
        Assert.InRange(半径.Max(), r, r + (1 + x) * mn + 0.01)
        Assert.All(点, Sub(欄) Assert.InRange(Math.Abs(CDbl(欄(12))), 0, b / 2 + 0.01))
    End Sub

    ' ウォームの基準円半径は設計基準点 XP（TextBox7），ホイールのは軸間距離 a（TextBox4）から XP を
    ' 引いたもの．転位係数 x1/x2 は TextBox16/15，歯幅 b1/b2 は TextBox11/10．
    Private Shared Sub 両歯面を確かめる(ウォーム As String, ホイール As String)
        Dim d = 設計基本諸元設計.Instance
        Dim XP = CDbl(d.TextBox7.Text), mn = CDbl(d.TextBox8.Text)
        歯面を確かめる(ウォーム, XP, mn, CDbl(d.TextBox16.Text), CDbl(d.TextBox11.Text))
        歯面を確かめる(ホイール, CDbl(d.TextBox4.Text) - XP, mn, CDbl(d.TextBox15.Text), CDbl(d.TextBox10.Text))
    End Sub

    ' 作り直しを見分けるため，保存先のファイルの時刻を古くしておく．
    Private Shared Sub 古くする(d As String)
        For Each f In Directory.GetFiles(d)
            ' Only files already present are aged; .gitkeep is aged too, but 作り直されている skips it.
            File.SetLastWriteTimeUtc(f, New DateTime(2000, 1, 1))
        Next
    End Sub

    Private Shared Sub 作り直されている(d As String, 数 As Integer)
        Dim f = Directory.GetFiles(d).Where(Function(x) Path.GetFileName(x) <> ".gitkeep").ToArray()
        Assert.Equal(数, f.Length)
        ' A file still dated 2000 was not rewritten; both sides use UTC, so a local time offset
        ' cannot shift the year.
        Assert.All(f, Sub(x) Assert.True(File.GetLastWriteTimeUtc(x).Year > 2000, x))
    End Sub

    ' 動画制作はウォーム（原歯面１データ）とホイール（原歯面２データ，解析動画Ｂ）の歯面を書き，
    ' 60 コマを 動画データ1..60.bmp に描いて保存する．仕事は一時に変える設定を元に戻す．
    ' 動画再生（回数 1，速さ 5）は最後に 60 コマ目を PictureBox4 に残す．再生の後にもう一度制作
    ' しても同じ保存先に書ける（再生が開いたファイルを握らない）．
    <Fact>
    Public Sub 動画_制作は両歯面と60コマを書き再生は最後のコマを映す()
        プログラム起動()
        Dim ホ = ホーム.Instance
        ' RB19 selects 動画制作; 元 is restored in Finally.
        Dim 元 = 準備(ホ.RadioButton19)
        Try
            Dim 保存先 = 空の保存先("歯面動画データ")
            ' 前 is taken after 準備, so the check below asks that the run itself leave every
            ' settings field and choice unchanged.
            Dim 前 = 状態(設定窓())
            ホ.Button2.PerformClick()

            Assert.Equal(値(前), 値(状態(設定窓())))
            両歯面を確かめる(Path.Combine(保存先, "原歯面１データ.txt"), Path.Combine(保存先, "原歯面２データ.txt"))
            Dim コマ = Enumerable.Range(1, 60).Select(Function(i) Path.Combine(保存先, "動画データ" & i & ".bmp")).ToArray()
            Assert.All(コマ, Sub(f) Assert.True(File.Exists(f), f))
            ' The first and last frames must differ, so the 60 frames actually show motion.
            Assert.NotEqual(画素(コマ(0)), 画素(コマ(59)))

            解析動画.Instance.TextBox3.Text = "1"
            解析動画.Instance.TextBox4.Text = "5"
            ホ.RadioButton13.Checked = True
            ホ.Button2.PerformClick()
            ' After one run the picture box must hold exactly the pixels of frame 60.
            Assert.Equal(画素(コマ(59)), 画素(解析動画.Instance.PictureBox4.Image))

            古くする(保存先)
            ホ.RadioButton19.Checked = True
            ホ.Button2.PerformClick()
            作り直されている(保存先, 62)
        Finally
            戻す(元)
        End Try
    End Sub

    ' 立体制作はウォームの 原歯面１/２データ と，解析立体Ｂ でホイールの 原歯面１/２データＢ を書き，
    ' 視角 60° と 56° の二つの図を 立体データ３/４.bmp に保存する．立体再生は二つを PictureBox3/4
    ' に映す．仕事は一時に変える設定を元に戻し，再生の後にもう一度制作しても同じ保存先に書ける．
    <Fact>
    Public Sub 立体_制作は四つの歯面データと二つの図を書き再生はそれを映す()
        プログラム起動()
        Dim ホ = ホーム.Instance
        Dim 元 = 準備(ホ.RadioButton1)
        Try
            Dim 保存先 = 空の保存先("歯面立体データ")
            Dim 前 = 状態(設定窓())
            ホ.Button2.PerformClick()

            Assert.Equal(値(前), 値(状態(設定窓())))
            ' Each pair is one worm file and the matching wheel file with the Ｂ suffix.
            For Each n In {"１", "２"}
                両歯面を確かめる(Path.Combine(保存先, "原歯面" & n & "データ.txt"), Path.Combine(保存先, "原歯面" & n & "データＢ.txt"))
            Next

            ホ.RadioButton2.Checked = True
            ホ.Button2.PerformClick()
            ' Each picture box must match its saved bitmap pixel for pixel.
            Assert.Equal(画素(Path.Combine(保存先, "立体データ３.bmp")), 画素(解析立体.Instance.PictureBox3.Image))
            Assert.Equal(画素(Path.Combine(保存先, "立体データ４.bmp")), 画素(解析立体.Instance.PictureBox4.Image))

            古くする(保存先)
            ホ.RadioButton1.Checked = True
            ホ.Button2.PerformClick()
            作り直されている(保存先, 6)
        Finally
            戻す(元)
        End Try
    End Sub
End Class
