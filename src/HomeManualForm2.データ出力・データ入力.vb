' Help handlers for a form whose buttons each show one explanatory topic: a click rebuilds a
' multi-line Japanese description in a text box and loads a matching PNG into a picture box beside
' it. Three text box and picture box pairs are used: one for gear-1 output topics, one for gear-2
' output topics and the profile-shift note, and one for data-input topics. Every handler reaches
' the controls through Instance rather than Me, builds the text by assigning once and then
' appending lines, and finally loads the image from a path built on GetExeAppPath(). No state is
' kept between clicks, so each click fully replaces its pair's text and image.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

#Region "歯車１系"

    ''' <summary>
    ''' Gear-1 outline topic. Like every handler in this region, it writes to TextBox77 and
    ''' PictureBox1, so any gear-1 topic shown before is replaced rather than added to.
    ''' </summary>
    Private Sub ButtonA6_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA6.Click
        ' Plain assignment rather than &= is what clears the previous topic. If this line also
        ' appended, each click would pile its text under the last one. Every following line
        ' depends on this reset.
        Instance.TextBox77.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        ' Each appended piece begins with vbNewLine, so every string becomes its own display line.
        ' A bare vbNewLine append, as on the next line, produces an empty spacer line.
        Instance.TextBox77.Text &= vbNewLine & "　－外形１－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯車１の歯面外形１データを出力します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        Instance.TextBox77.Text &= vbNewLine
        ' A sentence too long for one line continues on the next string, indented with six
        ' full-width spaces so it lines up under the text after the 【□】 marker. Keep that indent
        ' when editing wrapped sentences.
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】外形は下記の４曲線から成り，下記の順で，各曲線ごとに曲線上の各点"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　のデータが図に示された方向で番号順に出力されます．"
        Instance.TextBox77.Text &= vbNewLine
        ' The four curve names are indented deeper as a sub-list. Their order is the output order
        ' that the sentence above describes, so reordering them changes what the help claims.
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　インボリュート歯形下"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　インボリュート歯形上"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　歯先ツルマキ線"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　　歯底ツルマキ線"
        Instance.TextBox77.Text &= vbNewLine

        ' The image path is the app path plus a fixed relative path with forward slashes, which
        ' Windows file APIs accept. The file name must exist under the data-output image folder.
        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/歯面１外形.png"
        ' Image.FromFile throws if the file is missing or not a valid image, and nothing here
        ' catches it. In that case the text box already holds the new topic while the picture box
        ' keeps its old image, and the exception leaves the click handler.
        Dim dispimage As Image = Image.FromFile(previmage)

        ' Setting Image last means the picture changes only after the text is complete. Both
        ' controls then show the same topic.
        Instance.PictureBox1.Image = dispimage

    End Sub

    ''' <summary>
    ''' Companion to ButtonA6, showing the left- and right-hand twist variants of outline 1 and
    ''' their output order. It uses the same TextBox77/PictureBox1 pair, so it replaces the ButtonA6
    ''' text.
    ''' </summary>
    Private Sub ButtonA7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA7.Click
        Instance.TextBox77.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox77.Text &= vbNewLine & "　－ねじれと外形１－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の外形１とその出力"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　順を示します．"
        Instance.TextBox77.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/ねじれと歯面１外形.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox1.Image = dispimage

    End Sub

    ''' <summary>
    ''' Gear-1 generatrix group topic. Its text describes two levels of ordering: the lines in the
    ''' group first, then the points along each line.
    ''' </summary>
    Private Sub ButtonA8_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA8.Click
        Instance.TextBox77.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        ' The heading sits at a two-space indent, while the body lines use three full-width spaces
        ' before the marker. This matches the other topics in the file.
        Instance.TextBox77.Text &= vbNewLine & "　－歯面母線１群－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯車１の歯面母線１群データを出力します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】母線群が図に示された方向で番号順に出力されます．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】各母線では母線上の各点のデータが図に示された方向で番号順に出力"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　されます．"
        Instance.TextBox77.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/歯面１母線.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox1.Image = dispimage

    End Sub

    ''' <summary>
    ''' Twist-variant companion to ButtonA8. It follows the same structure as ButtonA7, with only
    ''' the heading, sentence and image name changed.
    ''' </summary>
    Private Sub ButtonA9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA9.Click
        Instance.TextBox77.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox77.Text &= vbNewLine & "　－ねじれと歯面母線１群－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の歯面母線１群とそ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　の出力順を示します．"
        Instance.TextBox77.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/ねじれと歯面１母線.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox1.Image = dispimage

    End Sub

    ''' <summary>
    ''' Gear-1 involute profile group topic. It follows the ButtonA8 layout, with group order first
    ''' and then point order within each profile.
    ''' </summary>
    Private Sub ButtonA10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA10.Click
        Instance.TextBox77.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox77.Text &= vbNewLine & "　－インボリュート歯形１群－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯車１のインボリュート歯形１群を出力します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】インボリュート歯形群が図に示された方向で番号順に出力されます．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】各歯形では歯形上の各点のデータが図に示された方向で番号順に出力"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　されます．"
        Instance.TextBox77.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/歯面１インボリュート.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox1.Image = dispimage

    End Sub

    ''' <summary>
    ''' Twist-variant companion to ButtonA10. It writes to the gear-1 pair and loads the involute
    ''' twist image.
    ''' </summary>
    Private Sub ButtonA11_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA11.Click
        Instance.TextBox77.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox77.Text &= vbNewLine & "　－ねじれとインボリュート歯形１群－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面のインボリュート歯"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　形１群とその出力順を示します．"
        Instance.TextBox77.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/ねじれと歯面１インボリュート.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox1.Image = dispimage

    End Sub

    ''' <summary>
    ''' Gear-1 helix group topic. It uses the same two-level ordering text as the generatrix and
    ''' involute topics.
    ''' </summary>
    Private Sub ButtonA12_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA12.Click
        Instance.TextBox77.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox77.Text &= vbNewLine & "　－つるまき線１群－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯車１のつるまき線１群を出力します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】つるまき線群が図に示された方向で番号順に出力されます．"
        Instance.TextBox77.Text &= vbNewLine
        ' The wrap falls mid-word here, and the continuation line keeps the six-space indent so
        ' the word reads across the break.
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】各つるまき線ではつるまき線上の各点のデータが図に示された方向で番"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　号順に出力されます．"
        Instance.TextBox77.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/歯面１つるまき線.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox1.Image = dispimage

    End Sub

    ''' <summary>
    ''' Twist-variant companion to ButtonA12. This is the last handler that targets TextBox77 and
    ''' PictureBox1.
    ''' </summary>
    Private Sub ButtonA13_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA13.Click
        Instance.TextBox77.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox77.Text &= vbNewLine & "　－ねじれとつるまき線１群－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面のつるまき線１群"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　とその出力順を示します．"
        Instance.TextBox77.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/ねじれと歯面１つるまき線.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox1.Image = dispimage

    End Sub

    ''' <summary>
    ''' The gear-2 handlers start here. They switch to TextBox6 and PictureBox7, and their text
    ''' mirrors the gear-1 handlers with 1 replaced by 2. A wording change made to one gear's topic
    ''' has to be repeated in the other by hand.
    ''' </summary>
    Private Sub ButtonA14_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA14.Click
        Instance.TextBox6.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox6.Text &= vbNewLine & "　－歯面２外形－"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】歯車２の歯面外形２データを出力します．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】外形は下記の４曲線から成り，下記の順で，各曲線ごとに曲線上の各点"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　のデータが図に示された方向で番号順に出力されます．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　　　インボリュート歯形下"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　　　インボリュート歯形上"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　　　歯先ツルマキ線"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　　　歯底ツルマキ線"
        Instance.TextBox6.Text &= vbNewLine

        ' Gear-2 images live in the same data-output folder as the gear-1 images and differ only
        ' by the digit in the file name.
        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/歯面２外形.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox7.Image = dispimage

    End Sub

    ''' <summary>
    ''' Gear-2 counterpart of ButtonA7, covering twist variants for outline 2.
    ''' </summary>
    Private Sub ButtonA15_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA15.Click
        Instance.TextBox6.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox6.Text &= vbNewLine & "　－ねじれと外形２－"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の外形２とその出"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　力順を示します．"
        Instance.TextBox6.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/ねじれと歯面２外形.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox7.Image = dispimage

    End Sub

    ''' <summary>
    ''' Gear-2 counterpart of ButtonA8, covering the generatrix group for gear 2.
    ''' </summary>
    Private Sub ButtonA16_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA16.Click
        Instance.TextBox6.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox6.Text &= vbNewLine & "　－歯面母線２群－"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】歯車２の歯面母線２群データを出力します．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】母線群が図に示された方向で番号順に出力されます．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】各母線では母線上の各点のデータが図に示された方向で番号順に出力"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　されます．"
        Instance.TextBox6.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/歯面２母線.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox7.Image = dispimage

    End Sub

    ''' <summary>
    ''' Gear-2 counterpart of ButtonA9, covering twist variants of the generatrix group.
    ''' </summary>
    Private Sub ButtonA17_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA17.Click
        Instance.TextBox6.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox6.Text &= vbNewLine & "　－ねじれと歯面母線２群－"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の歯面母線２群"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　とその出力順を示します．"
        Instance.TextBox6.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/ねじれと歯面２母線.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox7.Image = dispimage

    End Sub

    ''' <summary>
    ''' Gear-2 counterpart of ButtonA10, covering the involute profile group for gear 2.
    ''' </summary>
    Private Sub ButtonA18_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA18.Click
        Instance.TextBox6.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox6.Text &= vbNewLine & "　－インボリュート歯形２群－"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】歯車２のインボリュート歯形２群を出力します．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】インボリュート歯形群が図に示された方向で番号順に出力されます．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】各歯形では歯形上の各点のデータが図に示された方向で番号順に出力"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　されます．"
        Instance.TextBox6.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/歯面２インボリュート.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox7.Image = dispimage

    End Sub

    ''' <summary>
    ''' Gear-2 counterpart of ButtonA11, covering twist variants of the involute group.
    ''' </summary>
    Private Sub ButtonA19_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA19.Click
        Instance.TextBox6.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox6.Text &= vbNewLine & "　－ねじれとインボリュート歯形２群－"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面のインボリュート歯"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　形２群とその出力順を示します．"
        Instance.TextBox6.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/ねじれと歯面２インボリュート.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox7.Image = dispimage

    End Sub

    ''' <summary>
    ''' Gear-2 counterpart of ButtonA12, covering the helix group for gear 2.
    ''' </summary>
    Private Sub ButtonA20_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA20.Click
        Instance.TextBox6.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox6.Text &= vbNewLine & "　－つるまき線２群－"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】歯車２のつるまき線２群を出力します．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】右図に右ねじれ右歯面の出力データの説明図を示します．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】つるまき線群が図に示された方向で番号順に出力されます．"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】各つるまき線ではつるまき線上の各点のデータが図に示された方向で番"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　号順に出力されます．"
        Instance.TextBox6.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/歯面２つるまき線.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox7.Image = dispimage

    End Sub

    ''' <summary>
    ''' Gear-2 counterpart of ButtonA13, covering twist variants of the helix group.
    ''' </summary>
    Private Sub ButtonA21_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA21.Click
        Instance.TextBox6.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox6.Text &= vbNewLine & "　－ねじれとつるまき線２群－"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面のつるまき線２群"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　とその出力順を示します．"
        Instance.TextBox6.Text &= vbNewLine

        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/ねじれと歯面２つるまき線.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox7.Image = dispimage

    End Sub

    ''' <summary>
    ''' The profile-shift note is in the gear-2 region and writes to TextBox6 and PictureBox7.
    ''' Clicking it therefore replaces whatever gear-2 topic is on screen, and vice versa.
    ''' </summary>
    Private Sub ButtonA22_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA22.Click
        Instance.TextBox6.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox6.Text &= vbNewLine & "　－転位歯形の場合－"
        ' In this handler the spacer lines append a run of full-width spaces instead of nothing.
        ' They still display as blank lines, but the text box holds those characters.
        Instance.TextBox6.Text &= vbNewLine & "　　　"
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】出力の仕方は標準の場合と比べて基本的に変わりません．"
        Instance.TextBox6.Text &= vbNewLine & "　　　"
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】転位表示タイプは加工諸元系表示に従います．"
        Instance.TextBox6.Text &= vbNewLine & "　　　"
        ' Second heading in the same topic. It carries trailing full-width spaces that the other
        ' headings do not have.
        Instance.TextBox6.Text &= vbNewLine & "　－加工諸元系表示－　　"
        Instance.TextBox6.Text &= vbNewLine
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】表示は加工諸元に従います．"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】加工諸元は歯車諸元と異なり軸間距離が標準歯車と同じです．"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】加工諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　　心に表示されます．"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox6.Text &= vbNewLine & "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
        Instance.TextBox6.Text &= vbNewLine & "　　　　　　"

        ' The profile-shift image is a single picture shared by both twist directions. There is no
        ' twist-variant companion for it.
        Dim previmage As String = GetExeAppPath() & "/System/画像/データ出力/転位歯形.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox7.Image = dispimage

    End Sub

#End Region

#Region "概要"
    ''' <summary>
    ''' The data-input topics start here. They use TextBox1 and PictureBox2 and load images from the
    ''' data-input folder rather than the data-output folder.
    ''' </summary>
    Private Sub ButtonB1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonB1.Click
        Instance.TextBox1.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        Instance.TextBox1.Text &= vbNewLine & "　－概要－"
        Instance.TextBox1.Text &= vbNewLine
        ' The ★ and ※ markers set the summary and caution lines apart from the 【□】 items used
        ' elsewhere. They are plain characters with no effect on behaviour.
        Instance.TextBox1.Text &= vbNewLine & "　　　【★】出力に時間がかかったデータでも短時間に画像変換し表示します．"
        Instance.TextBox1.Text &= vbNewLine
        Instance.TextBox1.Text &= vbNewLine & "　－注意－"
        Instance.TextBox1.Text &= vbNewLine
        Instance.TextBox1.Text &= vbNewLine & "　　　【※】設計基準点，基準座標系は現在の設定値に従います．"
        Instance.TextBox1.Text &= vbNewLine
        Instance.TextBox1.Text &= vbNewLine & "　　　【※】従って，入力した歯面の出力時の設計基準点，基準座標系とは必"
        Instance.TextBox1.Text &= vbNewLine & "　　　　　　ずしも一致しません．"
        Instance.TextBox1.Text &= vbNewLine

        ' Only the folder name differs from the output paths, so a file moved between the two
        ' image folders stops loading here.
        Dim previmage As String = GetExeAppPath() & "/System/画像/データ入力/概要.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox2.Image = dispimage

    End Sub

    ''' <summary>
    ''' Data-input procedure topic. It replaces the ButtonB1 text in the same TextBox1/PictureBox2
    ''' pair.
    ''' </summary>
    Private Sub ButtonB2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonB2.Click
        Instance.TextBox1.Text = vbNewLine '基本のカーソル位置（左端スペース二つ）

        ' The heading string and the run of full-width spaces after it are joined with a line
        ' continuation, so they form one display line. The header is padded with trailing spaces.
        Instance.TextBox1.Text &= vbNewLine & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　" _
                                                          & "　　　　　　　　　　　　"
        Instance.TextBox1.Text &= vbNewLine
        Instance.TextBox1.Text &= vbNewLine & "　　　【□】ここでは，歯面データを入力し，歯面を画面に表示します．"
        Instance.TextBox1.Text &= vbNewLine
        ' The numbered step headings ① to ④ are separate literal strings. Inserting a step means
        ' renumbering the later headings by hand.
        Instance.TextBox1.Text &= vbNewLine & "　－操作手順①－"
        Instance.TextBox1.Text &= vbNewLine
        Instance.TextBox1.Text &= vbNewLine & "　　　【□】ホームの解析選択で解析Ⅲのデータ入力を選択します．"
        Instance.TextBox1.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox1.Text &= vbNewLine & "　－操作手順②－"
        Instance.TextBox1.Text &= vbNewLine
        Instance.TextBox1.Text &= vbNewLine & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
        Instance.TextBox1.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox1.Text &= vbNewLine & "　　　【□】クリックすると詳細設定画面が表示されます．"
        Instance.TextBox1.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox1.Text &= vbNewLine & "　－操作手順③－"
        Instance.TextBox1.Text &= vbNewLine
        Instance.TextBox1.Text &= vbNewLine & "　　　【□】詳細設定画面に従って各種設定します．"
        Instance.TextBox1.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox1.Text &= vbNewLine & "　－操作手順④－"
        Instance.TextBox1.Text &= vbNewLine
        Instance.TextBox1.Text &= vbNewLine & "　　　【□】ホームへのボタンを押してホームに戻ります．"
        Instance.TextBox1.Text &= vbNewLine & "　　　　　　"

        ' The detailed-settings image is loaded last, as in every other handler. The same
        ' missing-file behaviour applies: the text updates and the old picture stays.
        Dim previmage As String = GetExeAppPath() & "/System/画像/データ入力/詳細設定.png"
        Dim dispimage As Image = Image.FromFile(previmage)

        Instance.PictureBox2.Image = dispimage

    End Sub

#End Region

End Class
