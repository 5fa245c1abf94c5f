' Click handlers that each show one help page, made of Japanese explanatory text and a matching
' picture. The C-series handlers cover the gear-specification, meshing-specification and
' machining-specification display modes, profile-shifted tooth forms and multi-start worms, and
' write into TextBox3 and PictureBox4. The D-series handlers cover the line of contact between
' worm and wheel, the basic rack, contact lines, their trajectory surfaces and the meshing
' principle, and write into TextBox1 and PictureBox2. Each handler works in the same order: reset
' the text box, append lines, then load a PNG from below the folder returned by GetExeAppPath and
' assign it. The handlers share nothing but these controls on Instance, so they can run in any
' order and the last click decides what is shown.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    Private Sub ButtonC5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonC5.Click
        ' The plain assignment, not &=, throws away whatever page was shown before, and every
        ' later line appends, so the whole page is rebuilt on each click. The box starts with one
        ' CRLF and each appended line adds another in front of its text, so the first heading
        ' lands on the third line of the box.
        Instance.TextBox3.Text = Chr(13) + Chr(10)

        ' Each append sets the whole Text property again, so the box is rewritten once per line.
        ' This first section covers the gear-specification display, whose reference point lies on
        ' the common perpendicular of the gear axes.
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　－歯車諸元系表示－　　"
        ' An append of only CRLF gives one empty line. Appends of only full-width spaces, like the
        ' ones below, also look empty.
        Instance.TextBox3.Text &= Chr(13) + Chr(10)
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】表示は歯車諸元に従います．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】歯車諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        ' Continuation lines start with extra full-width spaces so a wrapped sentence lines up
        ' under the text after the bullet mark. The wrap points are fixed in the strings, not
        ' worked out from the box width, so resizing the box will not rewrap them cleanly.
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　　心に表示されます．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】ピッチ円筒はこの設計基準点を通ります．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】ラック歯面はこの設計基準点を通り，ラック歯面に接する歯面は近く"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　　を通ります．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        ' The second section covers the meshing-specification display, whose reference point lies
        ' off the common perpendicular on the line of contact, where the pitch cylinder becomes a
        ' pitch cone.
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　－かみあい諸元系表示－　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10)
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】表示はかみあい諸元に従います．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】静止座標系は歯車諸元と同じです．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】かみあい諸元の設計基準点は歯車軸の共通垂線外にあり，この点"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　　を中心に表示されます．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】この設計基準点は会線上の点でかみあいを考える上での設計基準"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　　点となります．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】ピッチ円筒はピッチ円錐となり，ピッチ円錐や歯面等はこの設計基準"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　　点を通ります．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        ' The third section covers the machining-specification display, which keeps the
        ' standard-gear centre distance and again centres on a point on the common perpendicular.
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　－加工諸元系表示－　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10)
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】表示は加工諸元に従います．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】加工諸元は歯車諸元と異なり軸間距離が標準歯車と同じです．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】加工諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　　心に表示されます．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　"

        ' The path joins the executable folder and a subfolder with forward slashes, which Windows
        ' file APIs accept. The PNG must be shipped at exactly this relative path, because
        ' FromFile throws FileNotFoundException when the file is absent.
        Dim Z As String = GetExeAppPath() & "/System/画像/歯面/表示タイプ.png"
        ' Bitmap.FromFile is Image.FromFile reached through the derived class, so it returns an
        ' Image and keeps the file open until that image is disposed. The text has already been
        ' written at this point, so if loading throws, the new text appears beside the previous
        ' picture.
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        ' All the C-series handlers share PictureBox4, so this replaces whichever C-series picture
        ' was shown last.
        Instance.PictureBox4.Image = Image
    End Sub

    ''' <summary>
    ''' This handler is wired to SectionCButton16.Click, not to a control named ButtonC16, so
    ''' renaming either side means keeping this Handles clause in step. The page compares standard
    ''' and profile-shifted tooth flanks and notes that only the standard form has undercut on the
    ''' wheel.
    ''' </summary>
    Private Sub ButtonC16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SectionCButton16.Click
        Instance.TextBox3.Text = Chr(13) + Chr(10)

        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　－転位歯形の場合－"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】右図は標準歯形の場合と転位歯形の場合の歯面の例です．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】図では，標準歯形の場合と転位歯形の場合で形状が異なりま"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　す．また，標準歯形の場合はホイールで切り下げがありますが，"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　　　　転位歯形の場合は切り下げがありません．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　"

        ' Same loading steps as ButtonC5_Click, with a different file in the same tooth-surface
        ' image folder.
        Dim Z As String = GetExeAppPath() & "/System/画像/歯面/転位歯形.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox4.Image = Image
    End Sub

    ''' <summary>
    ''' This handler is wired to SectionCButton17.Click. The page explains a two-start worm through
    ''' a plan view of analysis figure S, where the upper image shows double flanks and the lower
    ''' one all flanks.
    ''' </summary>
    Private Sub ButtonC17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SectionCButton17.Click
        Instance.TextBox3.Text = Chr(13) + Chr(10)

        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　－多条ウォームの場合－"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】右図は２条ウォームの場合の解析図Ｓの平面図の例です．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】上図は複歯面，下図は全歯面を表します．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　【□】図より，多条ねじの場合の歯面や接触状況がわかります．"
        Instance.TextBox3.Text &= Chr(13) + Chr(10) & "　　　"

        Dim Z As String = GetExeAppPath() & "/System/画像/歯面/多条ウォーム.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox4.Image = Image
    End Sub


    ''' <summary>
    ''' The D-series handlers write to TextBox1 and PictureBox2, a different pair from the C-series,
    ''' so pages from the two groups can be shown at the same time without overwriting each other.
    ''' This page is the overview: point contact of worm and wheel, the path the contact point
    ''' traces, and the rack through which both are treated.
    ''' </summary>
    Private Sub ButtonD1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonD1.Click
        Instance.TextBox1.Text = Chr(13) + Chr(10)

        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　－概要－"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】ウォームとホイールの一対の歯面は点接触します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】接触点は回転と共に空間に接触点軌跡線を描きます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】この接触点軌跡線は会線とよばれます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        ' A star mark flags a key point and a square mark is an ordinary bullet. Only the glyph
        ' differs; the code handles both alike.
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【★】会線はかみあいの評価要素として重要です．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【★】会線は歯幅の基準としても応用されます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】ここでは，会線に関するシミュレーション結果を示します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】この会線は設計基準点を通る直線で各接触点での共通歯面法線に一"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　致します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【★】従って，会線は歯面の動力伝達，強度等を考える上でも重要です．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】本歯車はラックにより間接創成された歯車と見なせます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】基準ラック上にはウォームとの接触線およびホイールとの接触線が描"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　かれ，２つの接触線の交点が接触点となります．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】ここでは，この接触線および回転と共に空間上に描かれる接触線軌跡"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　面についても示します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【★】基準ラックを介したかみあい原理は歯面加工上の重要な基礎理論とな"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　り，接触線は歯面の形成母線となります．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】以下ではまず標準歯形の場合を中心に述べ，しかる後に転位歯形の"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　場合について述べます．"

        ' The file name has two spaces in a row before the final letter, and it must match the
        ' file on disk character for character.
        Dim Z As String = GetExeAppPath() & "/System/画像/会線/会線  概要Ｗ.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox2.Image = Image
    End Sub

    ''' <summary>
    ''' A short page telling the user that several items in the selection list can be chosen at
    ''' once.
    ''' </summary>
    Private Sub ButtonD2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonD2.Click
        Instance.TextBox1.Text = Chr(13) + Chr(10)

        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　－各種選択－"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】各種選択の項目から表示したい項目を選択します．複数選択が可能"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　です．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)

        Dim Z As String = GetExeAppPath() & "/System/画像/会線/詳細設定.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox2.Image = Image
    End Sub

    Private Sub ButtonD3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonD3.Click
        Instance.TextBox1.Text = Chr(13) + Chr(10)

        ' The long run of trailing full-width spaces in this heading only pads the line and
        ' changes nothing that is shown.
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　【□】ここでは，歯車のかみあい，回転伝達の空間的要素である，会線，"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　等を視覚的に示します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　－会線－"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        ' These bullets carry one extra half-width space before the mark, so they sit slightly to
        ' the right of the bullets on the C-series pages.
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】詳細設定の会線を選択すると，右図に示す会線の諸図が得られま"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　す．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】これにより会線が可視化され，会線を視覚的に把握できます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】会線は設計基準面上の設計基準点を通る直線です．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)

        Dim Z As String = GetExeAppPath() & "/System/画像/会線/会線.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox2.Image = Image
    End Sub

    ''' <summary>
    ''' Unlike the other D pages, this one has no heading. The reset plus one bare CRLF leaves two
    ''' empty lines, and the bullet about rack–worm and rack–wheel contact lines becomes line three.
    ''' </summary>
    Private Sub ButtonD4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonD4.Click
        Instance.TextBox1.Text = Chr(13) + Chr(10)

        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】右図にラックとウォームおよびラックとホイールの接触線の諸図を"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　示します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)

        Dim Z As String = GetExeAppPath() & "/System/画像/会線/接触線.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox2.Image = Image
    End Sub

    Private Sub ButtonD5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonD5.Click
        Instance.TextBox1.Text = Chr(13) + Chr(10)

        ' The page on the surfaces swept by the rack–worm and rack–wheel contact lines.
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　－接触線軌跡面－"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】右図にラックとウォームおよびラックとホイールの接触線"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　の軌跡面の諸図を示します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)

        Dim Z As String = GetExeAppPath() & "/System/画像/会線/接触線軌跡面.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox2.Image = Image
    End Sub

    Private Sub ButtonD6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonD6.Click
        Instance.TextBox1.Text = Chr(13) + Chr(10)

        ' The page on the basic rack, whose flanks are planes and which serves as a purely
        ' geometric intermediate surface when the meshing principle is explained.
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　－基準ラック－"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】右図に基準ラック（共通ラック，仮想ラック）を示します．歯面は平面で"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　す．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】かみあい原理や加工原理は，ウォームやホイールと共にかみあう基準"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　ラックを介して説明されます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】ラック歯面は，媒介歯面としてかみあい原理を説明する場合は，単なる"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　幾何学的な平面で実質部を有しません．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        ' Two bare CRLF appends in a row leave an empty line after the last bullet and an empty
        ' final line.
        Instance.TextBox1.Text &= Chr(13) + Chr(10)

        Dim Z As String = GetExeAppPath() & "/System/画像/会線/基準ラック.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox2.Image = Image
    End Sub

    Private Sub ButtonD7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonD7.Click
        Instance.TextBox1.Text = Chr(13) + Chr(10)

        ' The longest D page. It walks from two flanks touching at the reference point P, through
        ' the rack plane touching both along lines, to the line of contact as the intersection of
        ' the two trajectory surfaces.
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　－かみあい原理－"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】右図にかみあい原理の説明図を示します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】歯車１（ウォーム）の歯面１と歯車２（ホイール）の歯面２は設計基"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 　　　準点Ｐで接します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】ここで，歯車１，２の歯面と同時に接する平面を歯面とする基準ラッ"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 　　　クを考えます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】歯車１の歯面１と基準ラックの平面歯面は直線で接します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】同様に，歯車２の歯面２と基準ラックの平面歯面は直線で接します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】歯車１，２と基準ラックの２つの接触線の交点では歯車１，２の歯面"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 　　　は接しかみあいます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】歯車１，２の接触点以外の歯面はお互いにラックを挟んで反対側に"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 　　　存在しますので干渉することはありません．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】歯車１と基準ラックの接触線は，歯車の回転と共に移動し，空間に接"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 　　　触線軌跡面を描きます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】同様に，歯車２と基準ラックの接触線は，歯車の回転と共に移動し，"
        ' This continuation line has half-width spaces mixed into its indent, so it lines up
        ' slightly differently from the neighbouring continuation lines.
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 　    空間に接触線軌跡面を描きます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】接触点は，歯車の回転と共に移動し，空間に会線（接触点軌跡線）"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 　    　を描きます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】会線は歯車と基準ラックの２つの接触線軌跡面の交線となります．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】なお，会線は設計基準点を通る直線で歯面法線に一致します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)

        Dim Z As String = GetExeAppPath() & "/System/画像/会線/かみあい原理.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox2.Image = Image
    End Sub

    Private Sub ButtonD8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonD8.Click
        Instance.TextBox1.Text = Chr(13) + Chr(10)

        ' The page with the detailed view of both contact-line trajectory surfaces.
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　－接触線軌跡面(詳細)－"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】右図にラックとウォームおよびラックとホイールの詳細な接触線"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　の軌跡面を示します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)

        Dim Z As String = GetExeAppPath() & "/System/画像/会線/接触線軌跡面詳細.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox2.Image = Image
    End Sub

    Private Sub ButtonD9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonD9.Click
        Instance.TextBox1.Text = Chr(13) + Chr(10)

        ' The page with a worm-based example of the line of contact, showing how hand of helix and
        ' left and right flanks relate to it.
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　－ねじれ方向と会線（ウォーム主体）－"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】右図に，ウォーム主体の会線例（解析図）を示します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】この図により，ねじれ方向および左右歯面と会線の関係がわかり"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　ます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)

        Dim Z As String = GetExeAppPath() & "/System/画像/会線/会線例（ウォーム）.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox2.Image = Image
    End Sub

    Private Sub ButtonD10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonD10.Click
        Instance.TextBox1.Text = Chr(13) + Chr(10)

        ' The wheel-based counterpart of the previous page; its text points to analysis figure B.
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　－ねじれ方向と会線（ホイール主体）－"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】右図に，ホイール主体の歯面の会線例（解析図Ｂ）を示します．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　 【□】この図により，ねじれ方向および左右歯面と会線の関係がわかり"
        Instance.TextBox1.Text &= Chr(13) + Chr(10) & "　　　　　　　ます．"
        Instance.TextBox1.Text &= Chr(13) + Chr(10)

        ' The full-width parentheses in this file name must match the shipped image exactly, or
        ' FromFile throws before the picture changes.
        Dim Z As String = GetExeAppPath() & "/System/画像/会線/会線例（ホイール）.png"
        Dim Image = System.Drawing.Bitmap.FromFile(Z)
        Instance.PictureBox2.Image = Image
    End Sub
End Class
