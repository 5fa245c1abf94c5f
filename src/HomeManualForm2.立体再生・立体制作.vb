Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------
    '　立体図　
    '---------------------------------------------------
    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click

        '表示欄
        HomeManualForm2.Instance.TextBox5.Text = vbCrLf
        ' The first assignment replaces whatever an earlier button left, so texts never pile up.
        ' Each later line starts with its own vbCrLf, so every page opens with two blank lines.
        ' All writes go through HomeManualForm2.Instance rather than Me, so they reach the form
        ' that Instance returns.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－立体図－"
        ' A bare vbCrLf line and a line of six full-width spaces both show as an empty line.
        ' Headings here are followed by the bare form, and items by the spacer form.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        ' Item lines share one layout: three full-width spaces, then the 【□】 marker, so the item
        ' text starts at the seventh character.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】右の画面に一対の立体画が表示されます．"
        ' A line of only full-width spaces works as a blank spacer line between items.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"

        '画像表示
        Dim imgPath As String = GetExeAppPath() & "/System/画像/立体再生/立体図.png" '取得したパスを変数に入れて
        ' Image.FromFile throws when the png is missing or not a readable image, and nothing here
        ' catches it. GDI+ keeps the file open while the Image is alive, so the png cannot be
        ' replaced while it is shown.
        Dim img As Image = Image.FromFile(imgPath)
        ' The text is written before the picture is loaded. If Image.FromFile throws, the new
        ' instructions stay on screen beside the previous picture.
        HomeManualForm2.Instance.PictureBox6.Image = img

    End Sub

    '---------------------------------------------------
    '　立体　
    '---------------------------------------------------
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        '表示欄
        HomeManualForm2.Instance.TextBox5.Text = vbCrLf
        ' Each &= reads Text back, appends one piece and assigns the whole string again. On this
        ' page the control's text is set sixteen times: once for the opening assignment and once
        ' for each of the fifteen appends.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－立体－"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】立体画像が再生されます．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        ' Section headings start with a single full-width space and are framed by －…－. That puts
        ' them two characters left of the item markers, which start after three spaces.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－立体視のコツ－"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】右目で右図を，左目で左図を見ることにより立体像が得られます．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】一般には遠方を見，２つの画像を一致させます．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        ' The 右図 these items point to is the screenshot this handler loads into PictureBox6. That
        ' png and this text have to change together.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】右図のように用紙で左右を遮ると立体像が得られやすくなります．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        ' The wrap is written into the text. The next line is padded with full-width spaces so it
        ' lines up under the text after the 【□】 marker, so rewording this item means moving the
        ' split as well.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】右図のように穴のある用紙を目と図の間に置くと立体像が得られや"
        ' This continuation uses six full-width spaces, not the seven used in Button24 and
        ' Button23. That places すくなります directly under the first character after 【□】.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　すくなります．"
        ' The closing spacer leaves an empty last line, as on the other pages.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"

        '画像表示
        Dim imgPath As String = GetExeAppPath() & "/System/画像/立体再生/立体.png" '取得したパスを変数に入れて
        ' The relative part uses forward slashes. Windows file APIs accept them as separators, so
        ' the path resolves the same as it would with backslashes.
        Dim img As Image = Image.FromFile(imgPath)
        ' PictureBox6 is the picture half of the 立体再生 panel. The six handlers in this file that
        ' write TextBox5 all load into it, while the three that write TextBox4 use PictureBox5.
        HomeManualForm2.Instance.PictureBox6.Image = img

    End Sub

    '---------------------------------------------------
    '　保存　
    '---------------------------------------------------
    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click

        '表示欄
        HomeManualForm2.Instance.TextBox5.Text = vbCrLf
        ' This page's text matches Button22's playback save page line for line but goes to
        ' TextBox5. It keeps the reuse section and leaves out the extra-save steps that Button23
        ' shows.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－保存－"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        ' The five-dataset limit appears only in the wording. None of these handlers reads or
        ' checks a count.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】詳細設定で５データまで保存ができます．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】追加保存のデータを再生する場合は下記の要項に従います．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－再使用－"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】追加保存されているホルダーを元に戻し（貼り付け）ます．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        ' The sentence is split by hand after に. It continues on the next line behind seven
        ' full-width spaces, one more than the width of the indent plus marker.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】同一データ番号のホルダーは上書きするか，一時保存ホルダーに"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　　移動しておきます．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"

        '画像表示
        Dim imgPath As String = GetExeAppPath() & "/System/画像/立体再生/追加データ.png" '取得したパスを変数に入れて
        ' Several folders hold a file named 追加データ.png. Only the folder part, here 立体再生 rather than
        ' 立体制作 or 動画再生, decides which screenshot appears.
        Dim img As Image = Image.FromFile(imgPath)
        HomeManualForm2.Instance.PictureBox6.Image = img

    End Sub

    '---------------------------------------------------
    '　再生　
    '---------------------------------------------------
    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click

        '表示欄
        HomeManualForm2.Instance.TextBox5.Text = vbCrLf
        ' The numbering continues the steps ①–④ shown by Button26, so this page is meant to be
        ' read after the detailed settings page.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－操作手順⑤－"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        ' 解析ＧＯ is written with full-width letters, the same as in the step ⑤ text on the other
        ' panels.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】解析ＧＯのボタンを押します．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        ' Unlike Button20's production step ⑤, this page has no items about progress or about
        ' results being saved to the data folder.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】立体図の画面が表示され，立体画が表示されます．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"

        '画像表示
        Dim imgPath As String = GetExeAppPath() & "/System/画像/立体再生/再生.png" '取得したパスを変数に入れて
        Dim img As Image = Image.FromFile(imgPath)
        HomeManualForm2.Instance.PictureBox6.Image = img

    End Sub

    '---------------------------------------------------
    '　詳細設定　
    '---------------------------------------------------
    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click

        '表示欄
        HomeManualForm2.Instance.TextBox5.Text = vbCrLf
        ' The trailing full-width spaces are part of the displayed title line.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】ここでは，歯面の立体視用の画像を画面に表示します．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        ' Steps ①–④ repeat Button25's playback page word for word, apart from the panel named in
        ' step ①. Shared wording therefore has to be edited in both handlers.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－操作手順①－"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        ' Step ① names 立体再生 as the choice under 解析Ⅲ, where Button14 names 立体制作 at the same step.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの立体再生を選択します．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－操作手順②－"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】クリックすると詳細設定画面が表示されます．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－操作手順③－"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        ' Unlike Button14's production settings page, this page has no magnification step. Its
        ' step ③ covers only picking a data folder and showing a title.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】使用データ（データホルダー）を選択します．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】タイトルボタンでタイトルを表示できます．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－操作手順④－"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】ホームへのボタンを押してホームに戻ります．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　　　　"

        '画像表示
        Dim imgPath As String = GetExeAppPath() & "/System/画像/立体再生/詳細設定.png" '取得したパスを変数に入れて
        Dim img As Image = Image.FromFile(imgPath)
        ' The assignment replaces the previous picture, so PictureBox6 shows only the screenshot
        ' of the page opened last.
        HomeManualForm2.Instance.PictureBox6.Image = img

    End Sub

    '---------------------------------------------------
    '　概要　
    '---------------------------------------------------
    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click

        '表示欄
        HomeManualForm2.Instance.TextBox5.Text = vbCrLf
        ' Like Button4 and Button9, this overview opens with a 【★】 item for the page's one summary
        ' sentence. Its other items use 【□】.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　－概要－"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【★】立体画により解析の接触状況を把握することができます．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】ここでは，立体画を示します．"
        ' On this page items are separated by bare vbCrLf lines rather than six-space spacers, the
        ' same as Button4's playback overview.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】再生には若干のコツが必要です．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf
        ' The data selection referred to is the one described on the 立体制作 pages in TextBox4, such
        ' as step ③ of Button14.
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf & "　　　【□】歯面立体データ選択は立体制作の場合と同じです．"
        HomeManualForm2.Instance.TextBox5.Text &= vbCrLf

        '画像表示(実行ファイルのパスを取得する)
        Dim imgPath As String = GetExeAppPath() & "/System/画像/立体再生/概要.png" '取得したパスを変数に入れて
        ' 概要.png is read from 立体再生 here. Button9 reads a file of the same name from 立体制作 for the
        ' TextBox4 panel.
        Dim img As Image = Image.FromFile(imgPath)
        HomeManualForm2.Instance.PictureBox6.Image = img

    End Sub

    '---------------------------------------------------
    '　立体図　
    '---------------------------------------------------
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click

        '表示欄
        HomeManualForm2.Instance.TextBox4.Text = vbCrLf
        ' This page has the same title as Button15's page, but it fills the production panel and
        ' reads from the 立体制作 folder, not 立体再生.
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　－立体図－"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf
        ' These two items match Button10's 動画図 page word for word; only the heading differs.
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】動画制作の開始と共に右の画面が表示されます．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】進度欄に制作の進度状況が表示されます．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf

        '画像表示
        Dim imgPath As String = GetExeAppPath() & "/System/画像/立体制作/立体図.png" '取得したパスを変数に入れて
        Dim img As Image = Image.FromFile(imgPath)
        ' This sets PictureBox5, not PictureBox6, so it matches the TextBox4 written above.
        HomeManualForm2.Instance.PictureBox5.Image = img

    End Sub

    '---------------------------------------------------
    '　保存　
    '---------------------------------------------------
    Private Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Button23.Click

        '表示欄
        HomeManualForm2.Instance.TextBox4.Text = vbCrLf
        ' The text matches Button21's creation save page, including the extra-save section that
        ' the save pages of Button22 and Button24 leave out.
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　－保存－"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】詳細設定で５データまで保存ができます．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        ' This item is also wrapped by hand, with seven full-width spaces on the next line.
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】それ以上データ保存が必要な場合は下記の追加保存により保存し"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　　てください．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        ' Extra save is described as a manual copy and paste of a data folder. No handler here
        ' copies or moves any files.
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　－追加保存－"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】まずデータホルダーをコピーします．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】次に追加保存ホルダー内に保存します．（貼り付けます．）"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　－再使用－"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】追加保存されているホルダーを元に戻し（貼り付け）ます．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】同一データ番号のホルダーは上書きするか，一時保存ホルダーに"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　　移動しておきます．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        '画像表示
        Dim imgPath As String = GetExeAppPath() & "/System/画像/立体制作/追加データ.png" '取得したパスを変数に入れて
        Dim img As Image = Image.FromFile(imgPath)
        ' The production panel's save picture comes from 立体制作, while Button24's save page for
        ' TextBox5 loads its picture from 立体再生.
        HomeManualForm2.Instance.PictureBox5.Image = img

    End Sub

    '---------------------------------------------------
    '　立体制作　
    '---------------------------------------------------
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        '表示欄
        HomeManualForm2.Instance.TextBox4.Text = vbCrLf
        ' Button2 is the 立体制作 counterpart of Button12. It has the same 対象, 諸元 and 自動設定 sections,
        ' but no items about the sixty frames, and its 解析設定 lists five items instead of four.
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　－立体制作－"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】ここでは，立体用の歯面データを制作します．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　－対象 －"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯車１および歯車２の一対の歯面を対象とします．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　－解析設定－"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯面数は単歯面です．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】表示方法は外形および歯面母線です．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        ' 歯面１ and 歯面２ are listed as separate items even though both give the same display method.
        ' Button12 instead names ウォーム and ホィール, which have different methods.
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯面１の表示方法は外形および歯形母線です．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯面２の表示方法も外形および歯形母線です．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯幅は基本諸元設計の歯幅に従います．．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　－諸元の表示タイプ選択－"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【□】標準諸元以外の場合の表示タイプは歯車諸元です．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　－自動設定－"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf
        ' 【※】 marks a note rather than a step. This handler does not apply the settings the note
        ' calls automatic; it only writes TextBox4 and PictureBox5.
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　【※】以上は自動的に設定されます．"
        HomeManualForm2.Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        '画像表示
        Dim imgPath As String = GetExeAppPath() & "/System/画像/立体制作/立体制作.png" '取得したパスを変数に入れて
        Dim img As Image = Image.FromFile(imgPath)
        HomeManualForm2.Instance.PictureBox5.Image = img

    End Sub

End Class
