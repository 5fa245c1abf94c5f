' Fills a set of text boxes and picture boxes with fixed Japanese help text and PNG illustrations,
' and lets the user go back to the home form. On load, seven text-box and picture-box pairs each
' get an overview page. After that, ButtonA1, ButtonA2, Button8, ButtonA3 and ButtonA4 swap the
' page shown in the TextBox77 and PictureBox1 pair only; the other pairs keep their load-time
' content. Every page is built the same way: one assignment resets the text, a run of appends adds
' lines, and an image is loaded from a path under the folder returned by GetExeAppPath. The eight
' home buttons show and raise the form reached through ホーム.Instance without hiding or closing this
' one.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads and sets the first page of every help pair, in this order:
    ''' TextBox77/PictureBox1, TextBox1/PictureBox2, TextBox7/PictureBox8, TextBox2/PictureBox3,
    ''' TextBox3/PictureBox4, TextBox4/PictureBox5, TextBox5/PictureBox6. All writes go through
    ''' Instance rather than Me, so they land on whatever form Instance refers to. Image loads sit
    ''' between the text sections, so if one PNG is missing, the exception leaves this handler and
    ''' every later pair stays unfilled.
    ''' </summary>
    Private Sub ホームソフト解説_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A plain assignment, not an append, so any earlier page in TextBox77 is discarded before
        ' the new one is built.
        Instance.TextBox77.Text = vbCrLf
        ' Each appended entry starts with its own vbCrLf, so the text is now CR LF, CR LF, a
        ' full-width space, then the heading: two empty lines and the heading on the third line.
        Instance.TextBox77.Text &= vbCrLf & "　" & "－概要－"
        ' A bare vbCrLf leaves the line after the heading empty, separating the heading from the
        ' first item.
        Instance.TextBox77.Text &= vbCrLf
        ' Indentation uses full-width spaces (U+3000): one before section headings and three
        ' before bracketed items, so items sit two full-width columns right of their heading.
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【★】データ出力により解析の応用範囲が広がります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】歯面出力データはＣＡＤでの作図，モデリング，解析への応用が期待され"
        ' A sentence too long for one line is split into two appends. The continuation gets six
        ' full-width spaces, three more than the item line, so it lines up under the text after
        ' the three-character bracket marker 【□】.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "ます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】歯面の外形は外形出力データを，歯面の形状は面出力データを使用くだ"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "さい．"
        Instance.TextBox77.Text &= vbCrLf
        ' Second section heading, with the same single-space indent as the first heading so both
        ' headings share a column.
        Instance.TextBox77.Text &= vbCrLf & "　" & "－注意－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【※】転位諸元は加工諸元です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【※】歯面数は単歯面です． "
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【※】表示方法は「解析Ⅰ－歯面－表示方法」に従います．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【※】歯面の切り下げ，歯底等は適用されません．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【※】表記のない長さの単位はｍｍ，角度の単位は度（°）です．"
        ' Ends with a newline followed only by spaces, so the page closes on a whitespace line
        ' rather than an empty one.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        ' Appends a forward-slash relative path to the GetExeAppPath result; Windows file APIs
        ' accept forward slashes, so the mixed separators still resolve.
        Dim GIFP1 As String = GetExeAppPath() & "/System/画像/データ出力/概要.png"
        Dim GIF1 As System.Drawing.Image
        ' Image.FromFile throws FileNotFoundException when the PNG is absent. It also keeps the
        ' file open for as long as the Image lives, so the PNG cannot be replaced on disk while it
        ' is displayed.
        GIF1 = System.Drawing.Image.FromFile(GIFP1)
        Instance.PictureBox1.Image = GIF1

        ' Second pair; the handlers shown never rewrite TextBox1 or PictureBox2 after load, so
        ' this page stays for the life of the form.
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　" & "－概要－"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　" & "【★】出力に時間がかかったデータでも短時間に画像変換し表示します．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　" & "－注意－"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　" & "【※】設計基準点，基準座標系は現在の設定値に従います．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　" & "【※】従って，入力した歯面の出力時の設計基準点，基準座標系とは必"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　" & "ずしも一致しません．"
        Instance.TextBox1.Text &= vbCrLf
        ' Every section loads a file called 概要.png, so only the folder name selects which image
        ' appears.
        Dim GIFP2 As String = GetExeAppPath() & "/System/画像/データ入力/概要.png"
        Dim GIF2 As System.Drawing.Image
        GIF2 = System.Drawing.Image.FromFile(GIFP2)
        Instance.PictureBox2.Image = GIF2

        ' This text goes to TextBox7, but its image goes to PictureBox8 further down, not
        ' PictureBox7; edits here must keep that pairing.
        Instance.TextBox7.Text = vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　" & "－概要－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　" & "【★】出力データをＤＸＦデータに変換します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　" & "－注意－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　" & "【※】設計基準点，基準座標系は現在の設定値に従います．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　" & "【※】従って，入力した歯面の出力時の設計基準点，基準座標系とは必"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　" & "ずしも一致しません．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　" & "【※】転位諸元の場合は加工諸元です．"
        Instance.TextBox7.Text &= vbCrLf
        Dim GIFP3 As String = GetExeAppPath() & "/System/画像/データ変換/概要.png"
        Dim GIF3 As System.Drawing.Image
        GIF3 = System.Drawing.Image.FromFile(GIFP3)
        Instance.PictureBox8.Image = GIF3

        ' 1-2 動画－概要' 
        Instance.TextBox2.Text = vbCrLf
        ' TextBox2 was reset on the line above; from here the page follows the same heading,
        ' blank-line and item pattern as the earlier pairs.
        Instance.TextBox2.Text &= vbCrLf & "　" & "－概要－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　" & "【★】かみあい動画により接触状況を把握することができます．　　　　"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　" & "【□】ここでは，かみあい動画のコマを制作します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　" & "【※】制作には時間がかかります． "
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　" & "【※】時間を短縮する場合は，表示設定で変数分割数の倍率を１以下 "
        ' Seven full-width spaces here, one more than the six used for other continuations, so
        ' this wrapped text starts one column further right.
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　" & "に設定してください．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　" & "【※】但し，精度は下がります． "
        Instance.TextBox2.Text &= vbCrLf
        Dim GIFP4 As String = GetExeAppPath() & "/System/画像/動画制作/概要.png"
        Dim GIF4 As System.Drawing.Image
        GIF4 = System.Drawing.Image.FromFile(GIFP4)
        ' PictureBox3 pairs with TextBox2, the picture number running one above the text box
        ' number.
        Instance.PictureBox3.Image = GIF4

        ' 1-3 動画－概要' 
        Instance.TextBox3.Text = vbCrLf
        ' Page for TextBox3, whose image goes to PictureBox4.
        Instance.TextBox3.Text &= vbCrLf & "　" & "－概要－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　" & "【★】かみあい動画により接触状況を把握することができます．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　" & "【□】ここでは，かみあい動画を示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　" & "【□】歯面動画データ選択は動画制作の場合と同じです．"
        Instance.TextBox3.Text &= vbCrLf
        Dim GIFP5 As String = GetExeAppPath() & "/System/画像/動画再生/概要.png"
        Dim GIF5 As System.Drawing.Image
        GIF5 = System.Drawing.Image.FromFile(GIFP5)
        Instance.PictureBox4.Image = GIF5

        ' 1-4 立体－概要' 
        Instance.TextBox4.Text = vbCrLf
        ' Page for TextBox4 with image in PictureBox5; it has no caution section.
        Instance.TextBox4.Text &= vbCrLf & "　" & "－概要－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　" & "【★】立体画により接触状況を把握することができます．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　" & "【□】ここでは，立体画を制作します．"
        ' Like TextBox77's page, this one ends on a whitespace-only line.
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Dim GIFP6 As String = GetExeAppPath() & "/System/画像/立体制作/概要.png"
        Dim GIF6 As System.Drawing.Image
        GIF6 = System.Drawing.Image.FromFile(GIFP6)
        Instance.PictureBox5.Image = GIF6

        ' 立体再生－概要'
        Instance.TextBox5.Text = vbCrLf
        ' Last pair, TextBox5 with PictureBox6. The local names GIFP8 and GIF8 have nothing to do
        ' with PictureBox8.
        Instance.TextBox5.Text &= vbCrLf & "　" & "－概要－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　" & "【★】立体画により解析の接触状況を把握することができます．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　" & "【□】ここでは，立体画を示します．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　" & "【□】再生には若干のコツが必要です．"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　" & "【□】歯面立体データ選択は立体制作の場合と同じです．"
        Instance.TextBox5.Text &= vbCrLf
        Dim GIFP8 As String = GetExeAppPath() & "/System/画像/立体再生/概要.png"
        Dim GIF8 As System.Drawing.Image
        GIF8 = System.Drawing.Image.FromFile(GIFP8)
        Instance.PictureBox6.Image = GIF8

    End Sub

    ''' <summary>
    ''' Show makes the home form visible if it is hidden, and BringToFront raises it above this
    ''' form. This form stays open underneath with its current pages intact.
    ''' </summary>
    Private Sub ButtonAH_Click(sender As Object, e As EventArgs) Handles ButtonAH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Same return-to-home behaviour as ButtonAH_Click; each home button has its own handler.
    ''' </summary>
    Private Sub ButtonAH2_Click(sender As Object, e As EventArgs) Handles ButtonAH2.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Same return behaviour; a change to how the home form is reached must be repeated in all
    ''' eight handlers.
    ''' </summary>
    Private Sub ButtonBH_Click(sender As Object, e As EventArgs) Handles ButtonBH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Return-to-home handler for Button32, matching the others.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Return-to-home handler for ButtonCH.
    ''' </summary>
    Private Sub ButtonCH_Click(sender As Object, e As EventArgs) Handles ButtonCH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Return-to-home handler for ButtonDH.
    ''' </summary>
    Private Sub ButtonDH_Click(sender As Object, e As EventArgs) Handles ButtonDH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Return-to-home handler for ButtonEH.
    ''' </summary>
    Private Sub ButtonEH_Click(sender As Object, e As EventArgs) Handles ButtonEH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Return-to-home handler for ButtonFH, the last of the eight.
    ''' </summary>
    Private Sub ButtonFH_Click(sender As Object, e As EventArgs) Handles ButtonFH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Rebuilds exactly the TextBox77/PictureBox1 page set on load, bringing the overview back
    ''' after another page button replaced it. Its text and image path must stay in step with the
    ''' load handler so both routes show the same page.
    ''' </summary>
    Private Sub ButtonA1_Click(sender As Object, e As EventArgs) Handles ButtonA1.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　" & "－概要－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【★】データ出力により解析の応用範囲が広がります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】歯面出力データはＣＡＤでの作図，モデリング，解析への応用が期待され"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "ます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】歯面の外形は外形出力データを，歯面の形状は面出力データを使用くだ"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "さい．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　" & "－注意－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【※】転位諸元は加工諸元です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【※】歯面数は単歯面です． "
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【※】表示方法は「解析Ⅰ－歯面－表示方法」に従います．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【※】歯面の切り下げ，歯底等は適用されません．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【※】表記のない長さの単位はｍｍ，角度の単位は度（°）です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Dim GIFP1 As String = GetExeAppPath() & "/System/画像/データ出力/概要.png"
        Dim GIF1 As System.Drawing.Image
        GIF1 = System.Drawing.Image.FromFile(GIFP1)
        Instance.PictureBox1.Image = GIF1

    End Sub

    ''' <summary>
    ''' Page for operating steps ① to ④, with the 詳細設定.png image. Like every page handler, it resets
    ''' TextBox77 first, so pages never pile up.
    ''' </summary>
    Private Sub ButtonA2_Click(sender As Object, e As EventArgs) Handles ButtonA2.Click

        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　" & "－操作手順①－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】ホームの解析選択で解析Ⅲのデータ出力を選択します．"
        ' A newline plus six full-width spaces gives a blank-looking spacer line before the next
        ' step heading.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　" & "－操作手順②－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】クリックすると詳細設定画面が表示されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　" & "－操作手順③－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】詳細設定画面に従って各種設定します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　" & "－操作手順④－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】ホームへのボタンを押してホームに戻ります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Dim GIFP1 As String = GetExeAppPath() & "/System/画像/データ出力/詳細設定.png"
        Dim GIF1 As System.Drawing.Image
        GIF1 = System.Drawing.Image.FromFile(GIFP1)
        Instance.PictureBox1.Image = GIF1


    End Sub

    ''' <summary>
    ''' Page for steps ⑤ to ⑦, picking up the numbering where ButtonA2's page stops; both pages use
    ''' the same PictureBox1.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　" & "－操作手順⑤－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】解析ＧＯのボタンを押します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】エクスプローラーの画面が表示されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　" & "－操作手順⑥－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】出力するファイルを記入または選択し，保存をクリックします．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】選択の場合は右図下の画面が表れます．はいを押してください．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　" & "－操作手順⑦－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】歯面のデータがファイルに上書きされます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】同時に，歯面が画面に表示されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】歯面には，歯面の頂げき部も表示されますがデータとして出力は"
        ' Seven full-width spaces again, one column further right than the usual continuation
        ' indent.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　" & "されません．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Dim GIFP1 As String = GetExeAppPath() & "/System/画像/データ出力/出力.png"
        Dim GIF1 As System.Drawing.Image
        GIF1 = System.Drawing.Image.FromFile(GIFP1)
        Instance.PictureBox1.Image = GIF1

    End Sub

    ''' <summary>
    ''' Page describing what the data output produces; it resets TextBox77 and shows データ出力.png.
    ''' </summary>
    Private Sub ButtonA3_Click(sender As Object, e As EventArgs) Handles ButtonA3.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　" & "－データ出力－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】解析ボタンをクリックすると，歯面が画面に表示されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】同時に，この表示された内容のデータが出力されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】すなわち，歯面１，歯面２の数値データを出力します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】歯面データは右図に示すように歯面を静止座標で表したものです．解"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "析図１，解析図２を参照ください．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】データはテキストファイルに出力されます．"
        Instance.TextBox77.Text &= vbCrLf
        ' The text says each file line holds fifty comma-separated fields. That is help text only;
        ' nothing in this form writes or checks the file.
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】テキストファイルのデータは1行が「，」により５０に区切られて保存され"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "ます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】歯面のデータ数は表示設定で増減可能です． 但し，多いと計算時間が"
        ' The continuation again uses six full-width spaces to sit under the item text.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "かかり，多すぎると出力不可となります．"
        Instance.TextBox77.Text &= vbCrLf
        Dim GIFP1 As String = GetExeAppPath() & "/System/画像/データ出力/データ出力.png"
        Dim GIF1 As System.Drawing.Image
        GIF1 = System.Drawing.Image.FromFile(GIFP1)
        Instance.PictureBox1.Image = GIF1

    End Sub


    ''' <summary>
    ''' Page listing the layout of the output file, first the section order and then the field order
    ''' of a data row.
    ''' </summary>
    Private Sub ButtonA4_Click(sender As Object, e As EventArgs) Handles ButtonA4.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　" & "－出力データ－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】右図に歯面の出力データ例を示します．データは大きくは次の順に出"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "力されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        ' Section names are indented eight, ten or thirteen full-width spaces to show how they
        ' nest in the file.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "ソフト名"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "題名"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　" & "ねじれ方向と左右歯面の別"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　" & "歯面表示の種類"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　　　　" & "関連基本諸元"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "データ"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "終了"
        ' A newline followed by a long run of full-width spaces, showing as an empty spacer line.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】各行の頭にはラインNo.が付与されています．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        ' The D codes described here (0 for description lines, 1 and 11 for data lines, 9 for the
        ' end line) are text only; this form never reads or writes them.
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】ラインNo.の次には「Ｄ＝，0」等が付与されています．「Ｄ＝，0」は説明"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "行，「Ｄ＝，1」および「Ｄ＝，11」はデータ行，「Ｄ＝，9」は終了行です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "「Ｄ＝，11」はデータ行で曲線上の最初のデータであることを示します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】データは，各曲線毎に曲線上の各点の3次元座標の位置が順に出力さ"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　" & "れます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　" & "【□】データ行ではつぎの順にデータが出力されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        ' Fields of a data row are listed one per line at an eight-space indent, in the order the
        ' text says they appear in the file.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "ラインNo."
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "Ｄ＝"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "Ｄの値"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "曲線No.="
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "曲線Noの値"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "曲線上の点No.="
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "曲線上の点No.の値"
        ' The X1 line notes that X2 may appear instead, and the Y and Z lines follow the same
        ' pattern.
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "X1＝　　　　 ：またはX2，以下同様"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "X1の値"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "Y1＝"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "Y1の値"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "Z1＝"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　" & "Z1の値"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        ' The three-space indent is written inside the literal instead of joined as a separate
        ' string; the displayed result is the same.
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面１データと歯面２データのデータ形式は同じです．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        ' The last image of the TextBox77 group; each of the five page buttons loads a different
        ' file from the データ出力 folder into PictureBox1.
        Dim GIFP1 As String = GetExeAppPath() & "/System/画像/データ出力/出力データ.png"
        Dim GIF1 As System.Drawing.Image
        GIF1 = System.Drawing.Image.FromFile(GIFP1)
        Instance.PictureBox1.Image = GIF1

    End Sub

End Class
