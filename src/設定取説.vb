' Shows a help form with two independent panels, one for gear settings and one for display
' settings, each made of a text box and a picture box. Every button handler rebuilds one panel: it
' overwrites the text box with a fixed page, then loads a matching PNG from a fixed path under the
' executable's folder. ButtonA1 to ButtonA10 fill TextBox77 and PictureBox1, while ButtonB1,
' DisplaySettingsButton, ButtonB3 and ButtonB4 fill TextBox2 and PictureBox3; the Load handler
' fills both panels with their overview pages. All writes go through the shared Instance property,
' which creates the form as a child of MDIParent1 when none exists or the last one was disposed.
' The two remaining buttons open other settings forms instead of changing this one.
Imports System.IO

Public Class 設定取説
#Region "Singleton"
    'Singletonとしてインスタンスをつくる
    Private Shared _instance As 設定取説
    'Singletonとしてインスタンスを取得する
    Public Shared ReadOnly Property Instance() As 設定取説
        Get
            'まだ作成されていないか調べ、
            'されていないときは、つくる
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' Takes the project's default instance from My.Forms instead of calling New, so
                ' this singleton and the My.Forms default are the same object. The IsDisposed test
                ' matters because closing a non-modal child form disposes it; a later call then
                ' asks My.Forms again and receives a new form, which is configured and shown here
                ' from scratch.
                _instance = My.Forms.設定取説
                'MDI親子関係とする
                _instance.MdiParent = MDIParent1
                ' The Single value is turned into text by the & operator, so the caption becomes
                ' "設定取説 23"; the trailing space in className supplies the gap before the number.
                Dim className As String = "設定取説 "
                Dim ver As Single = 23
                _instance.Text = className & ver
                ' Show raises Load the first time the form is displayed. Because _instance was
                ' assigned above, the Instance reads inside the Load handler return this same form
                ' rather than entering this creation branch a second time.
                _instance.Show()
            End If
            ' For a live form the property only returns it and does not call Show again, so a form
            ' that is minimised or behind other children stays where it is.
            Return _instance

        End Get
    End Property
    '実行中のアプリケーションがあるフォルダ名を取得する
    Public Shared Function GetExeAppPath() As String
        ' Returns the folder of the entry assembly with no trailing separator, which is why every
        ' path literal below starts with "/". For example, "C:\App" becomes
        ' "C:\App/System/画像/...".
        Dim asem As System.Reflection.Assembly
        asem = System.Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly returns Nothing when the process was not started from a managed
        ' executable. In that case the image paths start with "/System/" and resolve against the
        ' root of the current drive.
        If asem Is Nothing Then
            Return ""
        Else
            Return System.IO.Path.GetDirectoryName(asem.Location)
        End If
    End Function
#End Region

    ''' <summary>
    ''' Runs once per form instance, when it is first shown, and fills both panels with the same
    ''' overview pages that ButtonA1 and ButtonB1 produce, so these three blocks of text and their
    ''' image paths have to be edited together.
    ''' </summary>
    Private Sub ホームソフト解説_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Instance.TextBox77.Text = vbCrLf

        Instance.TextBox77.Text &= vbCrLf & "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' Appending an empty string still adds one line break, which produces the blank line under
        ' the heading; the lines of full-width spaces further down do the same between paragraphs.
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面には左右のねじれ方向があります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】また，歯面には左右の歯面があります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】これらを選択，設定することにより各種歯面の解析が可能となります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"



        Dim appPathW As String
        ' The relative path contains full-width spaces and, in this group, a half-width W before
        ' .png, whereas the display-setting images use a full-width Ｗ; each literal must match the
        ' file name on disk character for character.
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/歯車設定　概要W.png"

        Dim image_W As System.Drawing.Image
        ' Image.FromFile throws FileNotFoundException for a missing file and OutOfMemoryException
        ' for a file that is not a valid image. Nothing here catches either, so a missing gear
        ' image also stops the display-setting panel below from being filled. The file stays
        ' locked for as long as the returned Image is alive.
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W


        ' The second panel is built independently with the same leading vbCrLf, so its heading
        ' also appears on the third line of TextBox2.
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text &= vbCrLf & "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】表示タイプ選択（ホーム左）により各種諸元に応じた図表示が可"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　能となります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】変数ＡＢ選択（ホーム左）により形の異なる図表示が可能となり"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】変数分割数の倍率の設定により曲面表示の密度等を変えること"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ができます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】解析図一括変更設定により図の倍率設定や図センターの変更を"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　一括して行うことができます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"

        Dim appPath3W As String
        ' This file name ends in a full-width Ｗ, unlike the gear-setting images loaded into
        ' PictureBox1.
        appPath3W = GetExeAppPath() & "/System/画像/表示設定/表示設定　概要Ｗ.png"

        Dim image3_W As System.Drawing.Image
        image3_W = System.Drawing.Image.FromFile(appPath3W)
        Instance.PictureBox3.Image = image3_W


    End Sub

    ''' <summary>
    ''' Opens the gear-setting form through its own Instance member; BringToFront follows Show so
    ''' that a form already open behind other MDI children comes to the top instead of staying
    ''' hidden.
    ''' </summary>
    Private Sub ButtonA20_Click(sender As Object, e As EventArgs) Handles ButtonA20.Click
        設定歯車設定.Instance.Show()
        設定歯車設定.Instance.BringToFront()
    End Sub
    ''' <summary>
    ''' Same Show then BringToFront sequence for the display-setting form.
    ''' </summary>
    Private Sub ButtonB20_Click(sender As Object, e As EventArgs) Handles ButtonB20.Click
        設定表示設定.Instance.Show()
        設定表示設定.Instance.BringToFront()
    End Sub


    ''' <summary>
    ''' Restores the first panel's overview; its text and image path repeat those in the Load
    ''' handler, so changing one without the other makes the initial page differ from what this
    ''' button shows.
    ''' </summary>
    Private Sub ButtonA1_Click(sender As Object, e As EventArgs) Handles ButtonA1.Click
        Instance.TextBox77.Text = vbCrLf

        Instance.TextBox77.Text &= vbCrLf & "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面には左右のねじれ方向があります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】また，歯面には左右の歯面があります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】これらを選択，設定することにより各種歯面の解析が可能となります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"

        Dim appPathW As String
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/歯車設定　概要W.png"


        Dim image_W As System.Drawing.Image
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W
    End Sub

    ''' <summary>
    ''' Puts two topics, twist direction and left or right flank, on one page, separated by a line
    ''' of full-width spaces, and pairs them with the general gear-setting picture rather than the
    ''' overview image.
    ''' </summary>
    Private Sub ButtonA2_Click(sender As Object, e As EventArgs) Handles ButtonA2.Click
        Instance.TextBox77.Text = vbCrLf

        Instance.TextBox77.Text &= vbCrLf & "　－ねじれ方向－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面のねじれ方向を設定します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

        Instance.TextBox77.Text &= vbCrLf & "　－歯面の左右－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯面の左右を設定します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【★】ウォームとホイールの左右選択が同一のとき，両歯面がかみあい接"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　触します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【※】但し，左ねじれホイールの場合，表示される歯面の左右は定義上選"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　択と逆になります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"

        Dim appPathW As String
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/歯車設定.png"


        Dim image_W As System.Drawing.Image
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W

    End Sub

    ''' <summary>
    ''' The text is a single note pointing to the picture on the right, so the worm example image
    ''' carries the actual content of this page.
    ''' </summary>
    Private Sub ButtonA3_Click(sender As Object, e As EventArgs) Handles ButtonA3.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－左右のねじれと歯面（ウォームの場合）－"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，ウォームの場合の左右ねじれ歯面と左右歯面を示します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"

        Dim appPathW As String
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/ウォーム歯面例.png"


        Dim image_W As System.Drawing.Image
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W

    End Sub

    ''' <summary>
    ''' Mirrors ButtonA3 for the wheel, differing only in the heading, the note and the image file
    ''' name.
    ''' </summary>
    Private Sub ButtonA4_Click(sender As Object, e As EventArgs) Handles ButtonA4.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－左右のねじれと歯面（ホイールの場合）－"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，ホイールの場合の左右ねじれ歯面と左右歯面を示します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"

        Dim appPathW As String
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/ホイール歯面例.png"


        Dim image_W As System.Drawing.Image
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W


    End Sub

    ''' <summary>
    ''' Each handler in this group begins with = rather than &amp;=, so any page shown before,
    ''' including a multi-section one such as ButtonA2's, is discarded before the new lines are
    ''' appended.
    ''' </summary>
    Private Sub ButtonA5_Click(sender As Object, e As EventArgs) Handles ButtonA5.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－回転伝達方向ＡとＢ－"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ウォームとホイールの回転伝達方向の関係が図上の場合を回転伝達方"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　向Ａと呼びます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ウォームとホイールの回転伝達方向の関係が図下の場合を回転伝達方"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　向Ｂと呼びます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"

        Dim appPathW As String
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/歯車設定　回転方向ＡとＢW.png"


        Dim image_W As System.Drawing.Image
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W

    End Sub

    ''' <summary>
    ''' Longest page of the first panel; each empty string appended between paragraphs adds exactly
    ''' one blank line.
    ''' </summary>
    Private Sub ButtonA6_Click(sender As Object, e As EventArgs) Handles ButtonA6.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－右ねじれと左ねじれ－"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車軸が縦になるようにして歯車を見た場合，歯筋方向が右上を向いて"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　いれば右ねじれ，左上を向いていれば左ねじれです．"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯筋は歯面とピッチ面の交線です．本歯車ではツルマキ線になり，設計基"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　準点では相対速度方向を向きます．"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右ねじれと左ねじれでは伝達する回転方向が逆となります．"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ウォームとホイールのねじれ方向は同一であり，ウォームが右ねじれであれ"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　ばホイールも右ねじれです．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】従って，ねじれ方向設定はウォームとホイールで共通です．"
        Instance.TextBox77.Text &= vbCrLf & ""

        Dim appPathW As String
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/歯車設定　右ねじれと左ねじれW.png"


        Dim image_W As System.Drawing.Image
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W


    End Sub

    ''' <summary>
    ''' ButtonA7 and ButtonA8 describe the two halves of one relation, right twist with transmission
    ''' direction A and left twist with direction B, and their image names are built in parallel.
    ''' </summary>
    Private Sub ButtonA7_Click(sender As Object, e As EventArgs) Handles ButtonA7.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－右ねじれと回転伝達方向Ａ－"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ねじれ方向と回転伝達方向は密接な関係があります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右ねじれの場合は回転伝達方向Ａとなり，回転伝達方向Ａの場合は右"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　ねじれとなります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"

        Dim appPathW As String
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/歯車設定　右ねじれと回転方向ＡW.png"


        Dim image_W As System.Drawing.Image
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W

    End Sub

    Private Sub ButtonA8_Click(sender As Object, e As EventArgs) Handles ButtonA8.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－左ねじれと回転伝達方向Ｂ－"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】左ねじれの場合は回転伝達方向Ｂとなり，回転伝達方向Ｂの場合は左"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　ねじれとなります．"
        Instance.TextBox77.Text &= vbCrLf & ""

        Dim appPathW As String
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/歯車設定　左ねじれと回転方向ＢW.png"


        Dim image_W As System.Drawing.Image
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W


    End Sub

    ''' <summary>
    ''' Holds the notes on how identical worm and wheel left/right selections mesh and why the wheel
    ''' flank appears reversed for a left twist; ButtonA10 shows only the left-flank definition, so
    ''' these notes are reached from this button and from ButtonA2.
    ''' </summary>
    Private Sub ButtonA9_Click(sender As Object, e As EventArgs) Handles ButtonA9.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－右歯面－"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車の歯はかみあいに関与する２つの側面すなわち右歯面と左歯面"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　を有します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ウォームではＺ軸方向，ホイールではＺⅡ軸方向から歯を見て，右側の"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　側面を右歯面と呼びます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】左右の歯面は歯車軸の共通垂線に対して回転対称となります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【★】ウォームとホイールの左右選択ボタンが同一のとき，両歯面はかみあい"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　接触します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】左右選択ボタンが同一のとき，右ねじれでは，ホイール歯面は選択ボタ"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　ンに一致します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】左ねじれでは，ホイール歯面が定義上選択ボタンと逆になります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】これは，定義上は歯車軸下方から見ることになるためで，上方から見た場"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　合は選択ボタンと一致します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"

        Dim appPathW As String
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/歯車設定　右歯面W.png"

        Dim image_W As System.Drawing.Image
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W

    End Sub

    Private Sub ButtonA10_Click(sender As Object, e As EventArgs) Handles ButtonA10.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－左歯面－"
        Instance.TextBox77.Text &= vbCrLf & ""
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ウォームではＺ軸方向，ホイールではＺⅡ軸方向から歯を見て，左側の"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　側面を左歯面と呼びます．"
        Instance.TextBox77.Text &= vbCrLf & ""


        Dim appPathW As String
        appPathW = GetExeAppPath() & "/System/画像/歯車設定/歯車設定　左歯面W.png"


        Dim image_W As System.Drawing.Image
        image_W = System.Drawing.Image.FromFile(appPathW)
        Instance.PictureBox1.Image = image_W


    End Sub

    ''' <summary>
    ''' Restores the second panel's overview, duplicating the second half of the Load handler in
    ''' both text and image path.
    ''' </summary>
    Private Sub ButtonB1_Click(sender As Object, e As EventArgs) Handles ButtonB1.Click
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text &= vbCrLf & "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】表示タイプ選択（ホーム左）により各種諸元に応じた図表示が可"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　能となります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】変数ＡＢ選択（ホーム左）により形の異なる図表示が可能となり"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】変数分割数の倍率の設定により曲面表示の密度等を変えること"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ができます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】解析図一括変更設定により図の倍率設定や図センターの変更を"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　一括して行うことができます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"

        Dim appPath3W As String
        appPath3W = GetExeAppPath() & "/System/画像/表示設定/表示設定　概要Ｗ.png"


        Dim image3_W As System.Drawing.Image
        image3_W = System.Drawing.Image.FromFile(appPath3W)
        Instance.PictureBox3.Image = image3_W

    End Sub

    ''' <summary>
    ''' Writes the second panel, like the ButtonB handlers. It builds the longest page, four
    ''' sections (batch change of analysis figures, display precision, variable AB selection,
    ''' display type) followed by a pointer to the software explanation, and shows 表示設定.png, which
    ''' has no Ｗ suffix.
    ''' </summary>
    Private Sub DisplaySettingsButton_Click(sender As Object, e As EventArgs) Handles DisplaySettingsButton.Click
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text &= vbCrLf & "　－解析図一括変更－"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】図倍率の数値を選択し，一括変更ボタンをクリックすることにより，解析"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　各図の倍率を一括して変更できます．"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】任意を選択した場合は，図倍率の数値を入力し，一括変更ボタンをクリ"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ックすることにより，解析各図の倍率を一括して変更できます．"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】図センターを歯車中心にするか基準点にするか選択し，一括変更ボタ"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ンをクリックすることにより，図センターを一括して変更することができま"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【※】ただし，解析図Ｓは常に基準点が図センターになります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"


        ' Sections are separated only by the blank line appended before each heading; nothing
        ' clears the text between them, so all four sections stay in one string.
        Instance.TextBox2.Text &= vbCrLf & "　－歯車の表示精度（変数分割数の倍率）の設定－"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】イニシャルの変数の分割数はできるだけ最適化を図って設定します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　変数分割数の倍率はこのイニシャルの分割数に対する倍率です．"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】変数分割数の倍率の設定により曲面表示の密度等を変えることがで"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　きます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】適用範囲は下記の解析項目です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　　　　歯面，会線，触線"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ただし，触線の場合の変数分割数倍率はウォーム，ホイールの別な"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　く，ウォームの変数分割数倍率が適用されます．"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】また，ウォームの歯先面は第1変数の倍率が適用されます．"
        Instance.TextBox2.Text &= vbCrLf & ""

        Instance.TextBox2.Text &= vbCrLf & "　－変数ＡＢ選択－"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】変数ＡＢ選択により形の異なる図表示が可能となります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"


        Instance.TextBox2.Text &= vbCrLf & "　－表示タイプ選択－"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】表示タイプ選択により各種諸元に応じた図表示が可能となります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"

        Instance.TextBox2.Text &= vbCrLf & "　　　【□】詳細は「ソフト解説」を参照ください．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】「ソフト解説」はホームのソフト解説ボタンを押すと表示されます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"


        Dim appPath3W As String
        appPath3W = GetExeAppPath() & "/System/画像/表示設定/表示設定.png"


        Dim image3_W As System.Drawing.Image
        image3_W = System.Drawing.Image.FromFile(appPath3W)
        Instance.PictureBox3.Image = image3_W

    End Sub

    ''' <summary>
    ''' Explains the two drawing variables and pairs the text with the variables-and-display
    ''' picture; like every handler for this panel it replaces TextBox2 wholesale before appending.
    ''' </summary>
    Private Sub ButtonB3_Click(sender As Object, e As EventArgs) Handles ButtonB3.Click

        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text &= vbCrLf & "　－変数ＡＢ選択（ホーム左）－"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯面等は第１変数，第２変数の２つの変数を介して計算されます．"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】第１変数を間隔をもって変化させ，各数値毎に第２変数を微小間隔で"
        Instance.TextBox2.Text &= vbCrLf & "　　　      変化させ曲線を描きます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "      【□】最終的に曲線織面としての歯面等が描かれます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "      【□】歯面等はｕ，ｖを変数とし，ｕ曲線（ｖ一定，ｕ変化曲線）は歯面母線，ｖ"
        Instance.TextBox2.Text &= vbCrLf & "            曲線（ｕ一定，ｖ変化曲線）はインボリュート曲線またはツルマキ線とな"
        Instance.TextBox2.Text &= vbCrLf & "            ります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "      【★】変数Ａは第１変数，第２変数としてｖ，ｕを選択した場合で，歯面等はｕ"
        Instance.TextBox2.Text &= vbCrLf & "            曲線の線織面（歯面母線の線織面）となります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "      【★】変数Ｂは第１変数，第２変数としてｕ，ｖを選択した場合で，歯面等はｖ"
        Instance.TextBox2.Text &= vbCrLf & "           曲線の曲線織面（インボリュート曲線またはツルマキ線の曲線織面）と"
        Instance.TextBox2.Text &= vbCrLf & "           なります．面表示１の場合がンボリュート曲線，面表示２の場合がツル"
        Instance.TextBox2.Text &= vbCrLf & "           マキ線となります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に例を示します．"
        Instance.TextBox2.Text &= vbCrLf & ""


        Dim appPath3W As String
        appPath3W = GetExeAppPath() & "/System/画像/表示設定/表示設定　変数と表示Ｗ.png"


        Dim image3_W As System.Drawing.Image
        image3_W = System.Drawing.Image.FromFile(appPath3W)
        Instance.PictureBox3.Image = image3_W


    End Sub

    ''' <summary>
    ''' Explains the division-count multipliers for the first and second variables and shows the
    ''' matching example picture in PictureBox3.
    ''' </summary>
    Private Sub ButtonB4_Click(sender As Object, e As EventArgs) Handles ButtonB4.Click

        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text &= vbCrLf & "　－変数分割数倍率の設定－"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯面等は曲線織面で表示します．"
        Instance.TextBox2.Text &= vbCrLf & ""
        Instance.TextBox2.Text &= vbCrLf & "　　　【★】第1変数の分割数（曲線織面の曲線数に関連）が少ないと表示が荒く"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　なります."
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】逆に多いと，密となり画面がつぶれてきますのでバランスが必要です．"
        Instance.TextBox2.Text &= vbCrLf & "            また，多いと計算時間が長くなります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【★】第２変数の分割数が少ないと曲線が不連続となり，多いと計算時間が"
        Instance.TextBox2.Text &= vbCrLf & "            長くなりますのでバランスが必要です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に例を示します．"
        Instance.TextBox2.Text &= vbCrLf & ""


        Dim appPath3W As String
        appPath3W = GetExeAppPath() & "/System/画像/表示設定/表示設定　変数分割数倍率Ｗ.png"


        Dim image3_W As System.Drawing.Image
        image3_W = System.Drawing.Image.FromFile(appPath3W)
        ' As in every handler here, an exception from Image.FromFile propagates to the caller;
        ' because TextBox2 has already been replaced at that point, a missing file leaves the new
        ' text beside the previous picture.
        Instance.PictureBox3.Image = image3_W


    End Sub

End Class
