' Fills three help panels with step-by-step instructions for movie creation, movie playback and
' 3-D figure creation, one block per button click. Every handler does two things in the same
' order: it rebuilds the text of one text box on the object referenced by Instance, then loads a
' matching PNG from a folder under GetExeAppPath() into one picture box. Movie creation uses
' TextBox2 with PictureBox3, playback uses TextBox3 with PictureBox4, and 3-D creation uses
' TextBox4 with PictureBox5. The handlers share only those controls, so they can fire in any
' order, and each click replaces whatever the last click showed in that panel.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    '操作手順

    '動画制作の操作手順１
#Region "1"
    ''' <summary>
    ''' Handles binds this routine to Button16's Click event, so no AddHandler call is needed; it
    ''' writes setup steps ① to ④ for movie creation and shows the settings-screen picture.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Instance.TextBox2.Text = vbCrLf
        ' Each &= reads the control's current Text back and stores the joined string, so the block
        ' is assembled inside the control one line at a time; every piece begins with vbCrLf, so
        ' each literal starts a new line.
        Instance.TextBox2.Text &= vbCrLf & "　－操作手順①－"
        ' A bare vbCrLf gives a truly empty line between a heading and its items, while the lines
        ' of only full-width spaces act as spacer lines that look blank but are not empty strings.
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの動画制作を選択します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox2.Text &= vbCrLf & "　－操作手順②－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】クリックすると詳細設定画面が表示されます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox2.Text &= vbCrLf & "　－操作手順③－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】詳細設定画面に従って各種設定します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】まず，画像の倍率を設定します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】次に，使用データ（データホルダー）を選択します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        ' 【※】 marks a caution note, set apart from the 【□】 step items by the marker alone.
        Instance.TextBox2.Text &= vbCrLf & "　　　【※】制作時はサンプルに上書きしてご使用ください．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox2.Text &= vbCrLf & "　　　【□】また，必要に応じタイトルを保存や表示してください．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】タイトルボタンでタイトルの入出力ができます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"


        Instance.TextBox2.Text &= vbCrLf & "　－操作手順④－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ホームへのボタンを押してホームに戻ります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        ' Windows file APIs accept forward slashes as separators, so this path resolves under the
        ' folder returned by GetExeAppPath(); the file name must exist in the movie-creation image
        ' folder.
        Dim Path As String = GetExeAppPath() & "/System/画像/動画制作/詳細設定.png"
        ' Image.FromFile throws if the file is missing or is not a valid image, and nothing here
        ' catches it, so the exception leaves the handler after the text has already changed; the
        ' loaded file also stays locked while this Image is alive.
        Dim Img As Image = Image.FromFile(Path)
        ' The current image is captured before the swap and disposed only after the picture box
        ' points at the new one, so the control never paints a disposed image and the lock on the
        ' previous file is released.
        Dim OldImg As Image = Instance.PictureBox3.Image
        Instance.PictureBox3.Image = Img
        If OldImg IsNot Nothing Then OldImg.Dispose()

    End Sub
#End Region

    '動画制作の操作手順２
#Region "2"
    ''' <summary>
    ''' Continues the movie-creation steps with ⑤: starting the run with the 解析ＧＯ button and where
    ''' progress appears.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－操作手順⑤－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】解析ＧＯのボタンを押します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox2.Text &= vbCrLf & "　　　【□】動画図の画面が表示され，制作が開始されます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        ' One sentence is split across two Text lines; the second is indented with extra
        ' full-width spaces so the wrapped part sits under the item text instead of relying on the
        ' box's own wrapping.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】動画図の画面上で描画が継続されると共に結果が選択データフォ"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　ルダー内のファイルに上書き保存されます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox2.Text &= vbCrLf & "　　　【□】進度情報は左上に表示されます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        ' Same load pattern as the first handler, pointing at the production-screen picture.
        Dim Path As String = GetExeAppPath() & "/System/画像/動画制作/制作.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox3.Image = Img

    End Sub
#End Region

    '動画制作の操作手順３
#Region "3"
    ''' <summary>
    ''' Explains the save limit of five data sets in the settings and how extra data folders are
    ''' copied out and later pasted back for reuse.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－保存－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】詳細設定で５データまで保存ができます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】それ以上データ保存が必要な場合は下記の追加保存により保存し"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　てください．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　－追加保存－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】まずデータホルダーをコピーします．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】次に追加保存ホルダー内に保存します．（貼り付けます．）"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　－再使用－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】追加保存されているホルダーを元に戻し（貼り付け）ます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        ' This item tells the user that a folder with the same data number has to be overwritten
        ' or moved aside before a stored folder is pasted back.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】同一データ番号のホルダーは上書きするか，一時保存ホルダーに"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　移動しておきます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"


        Dim Path As String = GetExeAppPath() & "/System/画像/動画制作/追加データ.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox3.Image = Img

    End Sub
#End Region

    '動画制作の操作手順１
#Region "4"
    ''' <summary>
    ''' Writes the feature summary for movie creation rather than numbered steps: the target tooth
    ''' flanks, the fixed analysis settings and the display type.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－動画制作－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここでは，動画用の歯面データを制作します．"
        Instance.TextBox2.Text &= vbCrLf
        ' The sixty-frame count is text only; nothing in this handler produces frames.
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】かみあい動画の６０枚のコマを制作します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】その為に時間がかかります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox2.Text &= vbCrLf & "　－対象 －"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯車１および歯車２の一対の歯面を対象とします．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox2.Text &= vbCrLf & "　－解析設定－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯面数は単歯面です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ウォームの表示方法は外形および歯形母線です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ホィールの表示方法は外形およびインボリュート歯形です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯幅は基本諸元設計の歯幅に従います．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　－諸元の表示タイプ選択－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】標準諸元以外の場合の表示タイプは歯車諸元です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox2.Text &= vbCrLf & "　－自動設定－"
        Instance.TextBox2.Text &= vbCrLf
        ' This note states that all the settings listed above are applied automatically, which is
        ' why the panel offers no steps for them.
        Instance.TextBox2.Text &= vbCrLf & "　　　【※】以上は自動的に設定されます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"


        Dim Path As String = GetExeAppPath() & "/System/画像/動画制作/動画制作.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox3.Image = Img

    End Sub
#End Region

    '動画制作の操作手順１
#Region "5"
    ''' <summary>
    ''' Describes the movie screen that opens when creation starts and its progress field, with the
    ''' matching picture.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－動画図－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】動画制作の開始と共に右の画面が表示されます．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】進度欄に制作の進度状況が表示されます．"
        Instance.TextBox2.Text &= vbCrLf

        Dim Path As String = GetExeAppPath() & "/System/画像/動画制作/動画図.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox3.Image = Img

    End Sub
#End Region

    '動画再生の操作手順１
#Region "6"
    ''' <summary>
    ''' Switches to the playback panel pair, TextBox3 and PictureBox4; 【★】 marks the headline point
    ''' of the summary.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－概要－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】かみあい動画により接触状況を把握することができます．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ここでは，かみあい動画を示します．"
        Instance.TextBox3.Text &= vbCrLf
        ' This line states that tooth-flank movie data is chosen the same way as in movie
        ' creation, so the text here has to stay in step with the creation panel's wording.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯面動画データ選択は動画制作の場合と同じです．"
        Instance.TextBox3.Text &= vbCrLf

        Dim Path As String = GetExeAppPath() & "/System/画像/動画再生/概要.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox4.Image = Img

    End Sub
#End Region

    '動画再生の操作手順２
#Region "7"
    ''' <summary>
    ''' Playback steps ① to ④; step ③ lists only choosing the data folder and showing the title,
    ''' without the magnification setting found in the creation steps.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Instance.TextBox3.Text = vbCrLf
        ' Four runs of full-width spaces follow the heading; they show nothing but lengthen the
        ' line, which only changes layout if the box wraps or scrolls horizontally.
        Instance.TextBox3.Text &= vbCrLf & "　－解析－" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ここでは，歯面の動画を再生します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－操作手順①－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの動画再生を選択します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox3.Text &= vbCrLf & "　－操作手順②－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】クリックすると詳細設定画面が表示されます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox3.Text &= vbCrLf & "　－操作手順③－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】使用データ（データホルダー）を選択します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox3.Text &= vbCrLf & "　　　【□】タイトルボタンでタイトルを表示できます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"


        Instance.TextBox3.Text &= vbCrLf & "　－操作手順④－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ホームへのボタンを押してホームに戻ります．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"

        ' The folder name switches to 動画再生, so playback pictures come from their own directory
        ' even where file names repeat those used for creation.
        Dim Path As String = GetExeAppPath() & "/System/画像/動画再生/詳細設定.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox4.Image = Img

    End Sub
#End Region

    '動画再生の操作手順３
#Region "8"
    ''' <summary>
    ''' Playback step ⑤: the run starts with 解析ＧＯ and playback options sit at the top right of the
    ''' movie screen.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－操作手順⑤－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】解析ＧＯのボタンを押します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox3.Text &= vbCrLf & "　　　【□】動画図の画面が表示され，再生が開始されます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox3.Text &= vbCrLf & "　　　【□】画面右上で再生の各種設定が可能です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"

        Dim Path As String = GetExeAppPath() & "/System/画像/動画再生/再生.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox4.Image = Img

    End Sub
#End Region

    '動画再生の操作手順４
#Region "9"
    ''' <summary>
    ''' Playback version of the save text: it keeps the five-set limit and the reuse steps but
    ''' leaves out the copy-out steps, because playback only reads stored data.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－保存－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】詳細設定で５データまで保存ができます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】追加保存のデータを再生する場合は下記の要項に従います．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－再使用－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】追加保存されているホルダーを元に戻し（貼り付け）ます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】同一データ番号のホルダーは上書きするか，一時保存ホルダーに"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　移動しておきます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"


        Dim Path As String = GetExeAppPath() & "/System/画像/動画再生/追加データ.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox4.Image = Img

    End Sub
#End Region

    '動画再生の操作手順５
#Region "10"
    ''' <summary>
    ''' Describes the playback screen: the repeat-count field and the speed field, where a larger
    ''' number plays faster.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－動画図－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右の画面に動画が表示されます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】回数欄より再生の回数を指定できます．"
        ' A spacer line built from four concatenated runs of full-width spaces, longer than the
        ' usual spacer, so it shows as a blank line.
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】スピード欄により再生速度をコントロールできます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】数値が大きいほど早くなります．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　"

        Dim Path As String = GetExeAppPath() & "/System/画像/動画再生/動画図.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox4.Image = Img

    End Sub
#End Region

    '立体制作の操作手順１
#Region "11"
    ''' <summary>
    ''' Switches to the 3-D panel pair, TextBox4 and PictureBox5, and shows the summary for 3-D
    ''' figure creation.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－概要－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【★】立体画により接触状況を把握することができます．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ここでは，立体画を制作します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Dim Path As String = GetExeAppPath() & "/System/画像/立体制作/概要.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox5.Image = Img

    End Sub
#End Region

    '立体制作の操作手順２
#Region "12"
    ''' <summary>
    ''' Text matches the movie-creation setup steps word for word except for the analysis item
    ''' chosen in step ①, so a wording change in one should be made in the other as well.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－操作手順①－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの立体制作を選択します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox4.Text &= vbCrLf & "　－操作手順②－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】クリックすると詳細設定画面が表示されます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox4.Text &= vbCrLf & "　－操作手順③－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】詳細設定画面に従って各種設定します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】まず，画像の倍率を設定します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】次に，使用データ（データホルダー）を選択します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox4.Text &= vbCrLf & "　　　【※】制作時はサンプルに上書きしてご使用ください．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox4.Text &= vbCrLf & "　　　【□】また，必要に応じタイトルを保存や表示してください．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】タイトルボタンでタイトルの入出力ができます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"


        Instance.TextBox4.Text &= vbCrLf & "　－操作手順④－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ホームへのボタンを押してホームに戻ります．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        ' Reads from the 立体制作 image folder; a missing file raises the same unhandled load
        ' exception as in the other handlers.
        Dim Path As String = GetExeAppPath() & "/System/画像/立体制作/詳細設定.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox5.Image = Img

    End Sub
#End Region

    '立体制作の操作手順３
#Region "13"
    ''' <summary>
    ''' Mirrors movie-creation step ⑤ with the 3-D figure screen in place of the movie screen,
    ''' including the note that results overwrite files in the selected data folder.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－操作手順⑤－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】解析ＧＯのボタンを押します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox4.Text &= vbCrLf & "　　　【□】立体図の画面が表示され，制作が開始されます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox4.Text &= vbCrLf & "　　　【□】立体図の画面上で描画が継続されると共に結果が選択データフォ"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　ルダー内のファイルに上書き保存されます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Instance.TextBox4.Text &= vbCrLf & "　　　【□】進度情報は左上に表示されます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Dim Path As String = GetExeAppPath() & "/System/画像/立体制作/制作.png"
        Dim Img As Image = Image.FromFile(Path)
        Instance.PictureBox5.Image = Img

    End Sub
#End Region

End Class
