' Gives the form a set of help pages, one per button: each click handler writes a fixed Japanese
' guide into one text box and loads a matching PNG screenshot into the picture box paired with it.
' Every handler follows the same order. It resets the text box, appends lines, builds a path from
' GetExeAppPath() plus a folder under System/画像, then assigns the result of Image.FromFile. B3
' drives TextBox4/PictureBox4, the C buttons TextBox2/PictureBox1, the D buttons
' TextBox1/PictureBox2, the E buttons TextBox5/PictureBox5, and F1 TextBox6/PictureBox6. All
' access goes through Instance, and the latest click overwrites whatever an earlier click put in
' the same pair.
Partial Public Class 図取説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The controls come in picture box and text box pairs (4/4, 1/2, 2/1, 5/5), and each pair
    ''' shows one help page. The numbers do not match within a pair, so check the handlers below
    ''' before moving or renaming one.
    ''' </summary>
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents TextBox5 As TextBox

    ''' <summary>
    ''' Shows the main-screen guide for the figure whose image sits in the 解析図Ｓ folder, in TextBox4
    ''' and PictureBox4. Its coordinate text describes the base coordinates with origin P, unlike
    ''' the C, D and E pages.
    ''' </summary>
    Private Sub ButtonB3_Click(sender As Object, e As EventArgs) Handles ButtonB3.Click

        ' ControlChars.NewLine is CR+LF, the break a multiline TextBox renders as a new line. A
        ' lone LF would not split the lines there.
        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image

        ' Plain assignment, not &=, discards the previous page, so repeated clicks do not stack
        ' text. The page therefore always opens with one empty line.
        Instance.TextBox4.Text = cNewLine

        '************************************************************************************** PictureBox4

        Instance.TextBox4.Text &= cNewLine & "　－ボタン類（左上部）－"
        ' Every appended piece starts with its own newline, so a bare newline like this makes an
        ' empty spacer line. For example, the heading, this line and the next item give heading,
        ' blank, item.
        Instance.TextBox4.Text &= cNewLine
        Instance.TextBox4.Text &= cNewLine & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox4.Text &= cNewLine

        Instance.TextBox4.Text &= cNewLine & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox4.Text &= cNewLine

        Instance.TextBox4.Text &= cNewLine & "　－諸量（左下部）－"
        Instance.TextBox4.Text &= cNewLine
        Instance.TextBox4.Text &= cNewLine & "　　　【★】諸量を表示します．"
        Instance.TextBox4.Text &= cNewLine

        Instance.TextBox4.Text &= cNewLine & "　－図表示（右主要部）－"
        Instance.TextBox4.Text &= cNewLine
        Instance.TextBox4.Text &= cNewLine & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox4.Text &= cNewLine
        Instance.TextBox4.Text &= cNewLine & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox4.Text &= cNewLine
        Instance.TextBox4.Text &= cNewLine & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox4.Text &= cNewLine
        Instance.TextBox4.Text &= cNewLine & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox4.Text &= cNewLine
        ' Long items are split over several appends, and each continuation is indented with
        ' full-width spaces so it lines up under the text after the 【□】 mark.
        Instance.TextBox4.Text &= cNewLine & "　　　【□】座標　　：図中の座標は設計基準点Ｐを原点とする基準座標"
        Instance.TextBox4.Text &= cNewLine & "　　　　　　（ｘｓ，ｙｓ，ｚｓ）です．"
        ' This line holds only full-width spaces, so it shows as a blank separator even though it
        ' is not empty.
        Instance.TextBox4.Text &= cNewLine & "　　　　　　　　　　　　　"
        Instance.TextBox4.Text &= cNewLine & "　　　【□】かみあい諸元以外の設計基準点は歯車軸の共通垂線上の点"
        Instance.TextBox4.Text &= cNewLine & "　　　　　　　です．基準座標のｘｓは歯車軸の共通垂線方向，ｚｓは基準面"
        Instance.TextBox4.Text &= cNewLine & "　　　　　　　に垂直な方向，yｓはｘｓとｚｓに垂直な方向にとります．"
        Instance.TextBox4.Text &= cNewLine
        Instance.TextBox4.Text &= cNewLine & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
        Instance.TextBox4.Text &= cNewLine
        Instance.TextBox4.Text &= cNewLine & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox4.Text &= cNewLine
        Instance.TextBox4.Text &= cNewLine & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox4.Text &= cNewLine
        Instance.TextBox4.Text &= cNewLine & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox4.Text &= cNewLine

        ' The path is joined with forward slashes, which Windows file APIs accept alongside
        ' backslashes. The folder and file name must match the installed image exactly, including
        ' the full-width characters and spaces.
        s = GetExeAppPath() & "/System/画像/解析図Ｓ/仮想ラック図　仮想ラック図Ｗ.png"
        ' Image.FromFile throws if the file is missing or is not a valid image, and nothing here
        ' catches that. Because the text is already written by then, a failed load leaves the new
        ' text beside the previous picture. FromFile also keeps the file open for as long as the
        ' Image lives.
        Img = Image.FromFile(s)
        ' The new Image replaces the one the box was showing; the old one is not disposed in this
        ' handler.
        Instance.PictureBox4.Image = Img

    End Sub

    ''' <summary>
    ''' First page of the 解析図Ｂ help: a short overview in TextBox2 with the overview screenshot in
    ''' PictureBox1. The C2 and C3 handlers write the same pair, so these three pages replace each
    ''' other.
    ''' </summary>
    Private Sub ButtonC1_Click(sender As Object, e As EventArgs) Handles ButtonC1.Click

        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image

        '************************************************************************************** PictureBox1

        Instance.TextBox2.Text = cNewLine

        Instance.TextBox2.Text &= cNewLine & "　－概要－"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【★】この図は解析図をホイールを中心に描いたもので，解析結果の理解を助"
        Instance.TextBox2.Text &= cNewLine & "　　　　　　けます．"
        Instance.TextBox2.Text &= cNewLine & "　　　"
        Instance.TextBox2.Text &= cNewLine & "　　　【□】この図は解析図を両歯車軸の中線を軸として半回転させたものです"
        Instance.TextBox2.Text &= cNewLine & "　　　"

        s = GetExeAppPath() & "/System/画像/解析図Ｂ/解析図Ｂ　概要Ｗ.png"
        Img = Image.FromFile(s)
        Instance.PictureBox1.Image = Img

    End Sub

    ''' <summary>
    ''' Explains the detail settings of the 解析図Ｂ screen: the choice of figure center (O2 or design
    ''' point P) and the magnification. The 0.1 to 100 range is only stated in text; nothing here
    ''' checks a value.
    ''' </summary>
    Private Sub ButtonC2_Click(sender As Object, e As EventArgs) Handles ButtonC2.Click

        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image

        '************************************************************************************** PictureBox1

        Instance.TextBox2.Text = cNewLine

        Instance.TextBox2.Text &= cNewLine & "　－図センター－"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】画面センターに位置する点を，ホイールの歯車中心すなわち静止"
        Instance.TextBox2.Text &= cNewLine & "　　　　　　　座標（ＸⅡ，ＹⅡ，ＺⅡ）の原点Ｏ2にするか，設計基準点Ｐにする"
        Instance.TextBox2.Text &= cNewLine & "　　　　　　　か選択します．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　－倍率－"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】図の倍率を指定します．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
        Instance.TextBox2.Text &= cNewLine

        ' The C2, D2 and E2 handlers all load a file named 詳細設定.png; only the folder (解析図Ｂ, 歯車１図,
        ' 歯車２図) tells them apart.
        s = GetExeAppPath() & "/System/画像/解析図Ｂ/詳細設定.png"
        Img = Image.FromFile(s)
        Instance.PictureBox1.Image = Img

    End Sub
    ''' <summary>
    ''' Main-screen guide for 解析図Ｂ. It shares its button and view sections with the B3, D3 and E3
    ''' pages, but its coordinate text describes the stationary frame with origin O2 on the wheel
    ''' axis and lists both shafts S1 and S2.
    ''' </summary>
    Private Sub ButtonC3_Click(sender As Object, e As EventArgs) Handles ButtonC3.Click

        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image

        '************************************************************************************** PictureBox1

        Instance.TextBox2.Text = cNewLine

        Instance.TextBox2.Text &= cNewLine & "　－ボタン類（左上部）－"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox2.Text &= cNewLine

        Instance.TextBox2.Text &= cNewLine & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox2.Text &= cNewLine

        Instance.TextBox2.Text &= cNewLine & "　－諸量（左下部）－"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【★】諸量を表示します．"
        Instance.TextBox2.Text &= cNewLine

        Instance.TextBox2.Text &= cNewLine & "　－図表示（右主要部）－"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】座標　　：図中の座標はホイールの歯車中心Ｏ2を原点とする"
        Instance.TextBox2.Text &= cNewLine & "　　　　　　　　　　　　　静止座標（ＸⅡ，ＹⅡ，ＺⅡ）です．"
        Instance.TextBox2.Text &= cNewLine & "　　　【□】歯車中心はホイール軸と両歯車軸の共通垂線の交点です．静"
        Instance.TextBox2.Text &= cNewLine & "　　　　　　　止座標のＸⅡは歯車軸の共通垂線方向，ＺⅡはホイール軸方"
        Instance.TextBox2.Text &= cNewLine & "　　　　　　　向，ＹⅡはＸⅡとＺⅡに垂直な方向にとります．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】Ｐは設計基準点を示します．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】Ｓ１はウォーム軸（歯車１軸），Ｓ２はホイール軸（歯車２軸）を示"
        Instance.TextBox2.Text &= cNewLine & "　　　　　　　します．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox2.Text &= cNewLine
        Instance.TextBox2.Text &= cNewLine & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox2.Text &= cNewLine

        s = GetExeAppPath() & "/System/画像/解析図Ｂ/解析図Ｂ　解析図ＢＷ.png"
        Img = Image.FromFile(s)
        Instance.PictureBox1.Image = Img

    End Sub
    ''' <summary>
    ''' Overview page for the worm-only figure, in TextBox1 and PictureBox2, with images from the
    ''' 歯車１図 folder. The D2 and D3 handlers write the same pair.
    ''' </summary>
    Private Sub ButtonD1_Click(sender As Object, e As EventArgs) Handles ButtonD1.Click

        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image

        '************************************************************************************** PictureBox2

        Instance.TextBox1.Text = cNewLine
        Instance.TextBox1.Text &= cNewLine & "　－概要－"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【★】この図はウォーム単体を中心に描いたものです．"
        Instance.TextBox1.Text &= cNewLine

        s = GetExeAppPath() & "/System/画像/歯車１図/歯車１図　概要Ｗ.png"
        Img = Image.FromFile(s)
        Instance.PictureBox2.Image = Img

    End Sub
    ''' <summary>
    ''' Detail settings for the worm figure. It has the same layout as the C2 page, but the center
    ''' choice here is O1 of the (X, Y, Z) frame instead of O2.
    ''' </summary>
    Private Sub ButtonD2_Click(sender As Object, e As EventArgs) Handles ButtonD2.Click

        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image

        '************************************************************************************** PictureBox2

        Instance.TextBox1.Text = cNewLine

        Instance.TextBox1.Text &= cNewLine & "　－図センター－"
        Instance.TextBox1.Text &= cNewLine
        ' Wording and indentation differ slightly from the C2 and E2 pages, so edit each page on
        ' its own rather than assuming they share text.
        Instance.TextBox1.Text &= cNewLine & "　　　【□】画面センターに位置する点を，ウォームの歯車中心すなわち静止"
        Instance.TextBox1.Text &= cNewLine & "　　　　　　　座標（Ｘ，Ｙ，Ｚ）の原点Ｏ1にするか，設計基準点Ｐにするか選択"
        Instance.TextBox1.Text &= cNewLine & "　　　　　　　します．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　－倍率－"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【□】図の倍率を指定します．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
        Instance.TextBox1.Text &= cNewLine

        s = GetExeAppPath() & "/System/画像/歯車１図/詳細設定.png"
        Img = Image.FromFile(s)
        Instance.PictureBox2.Image = Img

    End Sub

    ''' <summary>
    ''' Main-screen guide for the worm figure. The coordinate section describes the frame with
    ''' origin O1 on the worm axis, where Z runs along the worm axis.
    ''' </summary>
    Private Sub ButtonD3_Click(sender As Object, e As EventArgs) Handles ButtonD3.Click

        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image

        '************************************************************************************** PictureBox2

        Instance.TextBox1.Text = cNewLine

        Instance.TextBox1.Text &= cNewLine & "　－ボタン類（左上部）－"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox1.Text &= cNewLine

        Instance.TextBox1.Text &= cNewLine & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox1.Text &= cNewLine

        Instance.TextBox1.Text &= cNewLine & "　－諸量（左下部）－"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【★】諸量を表示します．"
        Instance.TextBox1.Text &= cNewLine

        Instance.TextBox1.Text &= cNewLine & "　－図表示（右主要部）－"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【□】座標　　：図中の座標はウォームの歯車中心Ｏ1を原点とする"
        Instance.TextBox1.Text &= cNewLine & "　　　　　　　　　　　　　静止座標（Ｘ，Ｙ，Ｚ）です．"
        Instance.TextBox1.Text &= cNewLine & "　　　【□】歯車中心はウォーム軸と両歯車軸の共通垂線の交点です．静"
        Instance.TextBox1.Text &= cNewLine & "　　　　　　　止座標のＸは歯車軸の共通垂線方向，Ｚはウォーム軸方向，Ｙ"
        Instance.TextBox1.Text &= cNewLine & "　　　　　　　はＸとＺに垂直な方向にとります．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【□】Ｐは設計基準点を示します．"
        Instance.TextBox1.Text &= cNewLine
        ' Only S1 is listed because this figure shows the worm alone. The C3 page lists both S1
        ' and S2.
        Instance.TextBox1.Text &= cNewLine & "　　　【□】Ｓ１はウォーム軸（歯車１軸）を示します．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox1.Text &= cNewLine
        Instance.TextBox1.Text &= cNewLine & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox1.Text &= cNewLine

        s = GetExeAppPath() & "/System/画像/歯車１図/歯車１図　歯車１図Ｗ.png"
        Img = Image.FromFile(s)
        Instance.PictureBox2.Image = Img

    End Sub

    ''' <summary>
    ''' Overview page for the wheel-only figure, in TextBox5 and PictureBox5, with images from the
    ''' 歯車２図 folder. The E2 and E3 handlers write the same pair.
    ''' </summary>
    Private Sub ButtonE1_Click(sender As Object, e As EventArgs) Handles ButtonE1.Click

        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image

        '************************************************************************************** PictureBox5

        Instance.TextBox5.Text = cNewLine
        Instance.TextBox5.Text &= cNewLine & "　－概要－"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【★】この図はホイール単体を中心に描いたものです．"
        Instance.TextBox5.Text &= cNewLine

        s = GetExeAppPath() & "/System/画像/歯車２図/歯車２図　概要Ｗ.png"
        Img = Image.FromFile(s)
        Instance.PictureBox5.Image = Img

    End Sub
    ''' <summary>
    ''' Detail settings for the wheel figure, with the same two sections as the C2 and D2 pages.
    ''' Here the point P is written as 基準点Ｐ rather than 設計基準点Ｐ.
    ''' </summary>
    Private Sub ButtonE2_Click(sender As Object, e As EventArgs) Handles ButtonE2.Click

        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image

        '************************************************************************************** PictureBox5

        Instance.TextBox5.Text = cNewLine

        Instance.TextBox5.Text &= cNewLine & "　－図センター－"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】画面センターに位置する点を，ホイールの歯車中心すなわち静止"
        ' The continuation lines on this page are indented one full-width space less than in the
        ' C2 and D2 pages, so the columns differ slightly between the pages.
        Instance.TextBox5.Text &= cNewLine & "　　　　　　座標（ＸⅡ，ＹⅡ，ＺⅡ）の原点Ｏ2にするか，基準点Ｐにするか選択"
        Instance.TextBox5.Text &= cNewLine & "　　　　　　します．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　－倍率－"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】図の倍率を指定します．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
        Instance.TextBox5.Text &= cNewLine

        s = GetExeAppPath() & "/System/画像/歯車２図/詳細設定.png"
        Img = Image.FromFile(s)
        Instance.PictureBox5.Image = Img

    End Sub

    ''' <summary>
    ''' Main-screen guide for the wheel figure. Its coordinate text repeats the O2 stationary-frame
    ''' description from the C3 page, but it lists only S2.
    ''' </summary>
    Private Sub ButtonE3_Click(sender As Object, e As EventArgs) Handles ButtonE3.Click

        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image

        '************************************************************************************** PictureBox5

        Instance.TextBox5.Text = cNewLine

        Instance.TextBox5.Text &= cNewLine & "　－ボタン類（左上部）－"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox5.Text &= cNewLine
        ' The only page with a second button entry, a link to the characteristic chart. That chart
        ' is the page the F1 handler explains.
        Instance.TextBox5.Text &= cNewLine & "　　　【□】特性図へ　　：特性図へ移動します．"
        Instance.TextBox5.Text &= cNewLine

        Instance.TextBox5.Text &= cNewLine & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox5.Text &= cNewLine

        Instance.TextBox5.Text &= cNewLine & "　－諸量（左下部）－"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【★】諸量を表示します．"
        Instance.TextBox5.Text &= cNewLine

        Instance.TextBox5.Text &= cNewLine & "　－図表示（右主要部）－"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】座標　　：図中の座標はホイールの歯車中心Ｏ2を原点とする"
        Instance.TextBox5.Text &= cNewLine & "　　　　　　　　　　　　　静止座標（ＸⅡ，ＹⅡ，ＺⅡ）です．"
        Instance.TextBox5.Text &= cNewLine & "　　　【□】歯車中心はホイール軸と両歯車軸の共通垂線の交点です．静"
        Instance.TextBox5.Text &= cNewLine & "　　　　　　　止座標のＸⅡは歯車軸の共通垂線方向，ＺⅡはホイール軸方"
        Instance.TextBox5.Text &= cNewLine & "　　　　　　　向，ＹⅡはＸⅡとＺⅡに垂直な方向にとります．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】Ｐは設計基準点を示します．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】Ｓ２はホイール軸（歯車２軸）を示します．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox5.Text &= cNewLine
        Instance.TextBox5.Text &= cNewLine & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox5.Text &= cNewLine

        s = GetExeAppPath() & "/System/画像/歯車２図/歯車２図　歯車２図Ｗ.png"
        Img = Image.FromFile(s)
        Instance.PictureBox5.Image = Img

    End Sub

    ''' <summary>
    ''' Overview of the characteristic chart, written to TextBox6 and PictureBox6 in the same reset,
    ''' append, load order as the other handlers.
    ''' </summary>
    Private Sub ButtonF1_Click(sender As Object, e As EventArgs) Handles ButtonF1.Click

        Const cNewLine As String = ControlChars.NewLine
        Dim s As String
        Dim Img As Image


        '************************************************************************************** PictureBox6

        Instance.TextBox6.Text = cNewLine
        Instance.TextBox6.Text &= cNewLine & "　－概要－"
        Instance.TextBox6.Text &= cNewLine
        Instance.TextBox6.Text &= cNewLine & "　　　【★】この図は解析結果を示す特性図です．"
        Instance.TextBox6.Text &= cNewLine
        Instance.TextBox6.Text &= cNewLine & "　　　【□】この図は切り下げ等の解析結果を示す最初の図です．"
        Instance.TextBox6.Text &= cNewLine

        ' Unlike the other overview images, this file is named plain 概要.png without the folder
        ' prefix or the Ｗ suffix.
        s = GetExeAppPath() & "/System/画像/特性図/概要.png"
        Img = Image.FromFile(s)
        Instance.PictureBox6.Image = Img


    End Sub

End Class
