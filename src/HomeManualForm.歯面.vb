' Click handlers for the tooth-surface pages of the manual form. Each handler replaces the
' explanatory text in Instance.TextBox3 with a fixed Japanese description, then shows a matching
' diagram in Instance.PictureBox4. Every handler keeps the same order: it rebuilds the text from
' scratch, then loads a PNG whose path joins GetExeAppPath() with a relative path under
' System/画像/歯面. The handlers share no state other than those two controls, so the button clicked
' last decides what is shown. All access goes through Instance rather than Me, so the output lands
' on whatever object Instance refers to.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    '歯車選択取説
    Private Sub ButtonC2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC2.Click
        ' Assigning rather than appending throws away the previous topic's text, and starting with
        ' a line break leaves the first row empty. Because the next append also begins with
        ' vbCrLf, the heading ends up on the third row: CRLF, then CRLF plus the heading.
        Instance.TextBox3.Text = vbCrLf

        ' Every append starts with vbCrLf, so each string literal becomes its own row. Full-width
        ' spaces inside the literals give the indentation of headings and bullet items.
        Instance.TextBox3.Text += vbCrLf + "　－歯車選択－"
        ' A bare vbCrLf append ends the current row. Since the next literal also starts with
        ' vbCrLf, the result is exactly one empty row between the heading and the first bullet.
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯車選択の項目から解析したい歯車を選択します．複数選択が可能"
        ' This continuation row is padded with full-width spaces so the wrapped sentence lines up
        ' under the text after the bracket marker. The breaks are hard-coded, so rewording a
        ' sentence means rebalancing the split by hand.
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　です．"
        Instance.TextBox3.Text += vbCrLf
        ' The rack notes say that only the single-surface count may be used, that mesh-parameter
        ' displays are ignored, and that the gear 1 rack is drawn in blue and the gear 2 rack in
        ' green.
        Instance.TextBox3.Text += vbCrLf + "　－ラック選択の場合－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【※】歯面数は単歯面を選択してください．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【※】かみあい諸元系表示の選択は無効です．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】表示は独自の表示になります．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ラックは歯車１用と歯車２用があります．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯車１用は青線で，歯車２用は緑線で表示します．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　－歯面数－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯面数の項目から表示したい項目を１つ選択します．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】「単歯面」は単歯面表示，「複歯面」は歯の両歯面表示，「全歯面」は"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　全ての歯面の表示です．"
        Instance.TextBox3.Text += vbCrLf
        ' This note says the face width follows the design value, except that a worm in
        ' single-surface mode also allows a pitch face width.
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯幅は設計値に従いますが，ウォームの「単歯面」ではこの場合（自"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　由選択）のほかピッチ歯幅を選択できます．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【※】「複歯面」および「全歯面」のかみあい諸元系表示の選択は無効です．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【※】かみあい諸元系表示の場合，単歯面表示となり，切り下げ面は表示"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　されません．ラック表示は無効です．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【※】全歯面の場合，計算に時間がかかります．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　－表示方法－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】３種類の表示方法から１つ選択します．"
        Instance.TextBox3.Text += vbCrLf

        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/設定.png"

        ' Image.FromFile throws if the file is missing or is not a valid image. TextBox3 has
        ' already been rewritten by then, so a failure leaves the new text beside the previous
        ' picture.
        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    '解析系画面取説
    Private Sub ButtonC3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC3.Click
        ' Resets TextBox3 the same way as the gear-selection handler, so text from two topics
        ' never mixes.
        Instance.TextBox3.Text = vbCrLf

        ' The heading literal ends in a long run of full-width spaces. They are shown as part of
        ' that row and only add blank width after the heading.
        Instance.TextBox3.Text += vbCrLf + "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ここでは歯車の基本要素であり最重要な歯面を視覚的に示し"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　ます．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】各種設定により，多彩な視点から歯面を総合的に表示します．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　－歯面数－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に歯面数の説明図を示します．"
        ' Rows made only of full-width spaces look empty but are not zero-length, unlike the bare
        ' vbCrLf separators elsewhere. Either way, one visually empty row separates the bullets.
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】１つの歯面を単歯面，歯の両歯面を複歯面，すべての歯面を全歯"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　面と呼びます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】単歯面は設計基準点でのかみ合い状況を詳しく見るのに適します．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　複歯面，全歯面等は歯全体を把握するのに適します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        ' Two space-only rows in succession leave a double gap before the closing note about
        ' longer calculation time.
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】全歯面の場合，計算時間が長くなります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/歯面　歯面数Ｗ.png"

        ' Image.FromFile keeps the source file open for as long as the Image object lives, so this
        ' PNG cannot be replaced on disk while it is on screen.
        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' Explains the split between outline display and surface display, and the two surface-display
    ''' methods. In each method, variable A gives a ruled surface, while variable B gives an
    ''' involute family (method 1) or a helix family (method 2).
    ''' </summary>
    Private Sub ButtonC4_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC4.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－歯面表示方法－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯面表示方法は外形表示と面表示に分かれ，面表示は方法１と方法"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　２があります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯面は線織面（直線の集合曲面），インボリュートの曲線織面（曲線の"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　集合曲面），つる巻き線の曲線織面（曲線の集合曲面）等で表示できま"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　す．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】面表示（方法１）では，変数により面表示の種類は以下のようになります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        ' Half-width spaces after the full-width indent line the variable names up in a column, so
        ' the alignment depends on the font TextBox3 uses.
        Instance.TextBox3.Text += vbCrLf + "　　　        変数A:         線織面"
        Instance.TextBox3.Text += vbCrLf + "　　　        変数B:         インボリュート集合面"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】面表示（方法２）では，変数により面表示の種類は以下のようになります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　        変数A:         線織面"
        Instance.TextBox3.Text += vbCrLf + "　　　        変数B:         つる巻き線の集合面"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/歯面　歯面表示方法Ｗ.png"

        ' The file name contains a full-width space and a full-width Ｗ, so the file on disk must
        ' use those exact characters or FromFile fails.
        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' Single-surface page. It states that worm and wheel surfaces are involute helicoids, that the
    ''' basic rack is a plane, and that the rack profile lies on the design reference plane.
    ''' </summary>
    Private Sub ButtonC6_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC6.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－単歯面－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に単歯面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ウォームとホイールの歯面はインボリュートヘリコイドです．基準ラックは"
        Instance.TextBox3.Text += vbCrLf + "　　　      平面です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ラック歯形は設計基準面上の歯形です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/歯面.png"

        ' The relative part starts with a forward slash and is concatenated directly onto
        ' GetExeAppPath(). Windows file APIs accept '/' as a separator, so the mixed separators
        ' still resolve.
        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' Double-surface page. The text tells the reader that a guide figure on the right of the
    ''' diagram helps with the crossing worm lines.
    ''' </summary>
    Private Sub ButtonC7_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC7.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－複歯面－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に複歯面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ウォームの線が交差し把握しにくいので，図の見方のガイド（補足図）を図"
        Instance.TextBox3.Text += vbCrLf + "　　　      右側に示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/ウォーム複歯面.png"

        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' All-surfaces page. Its notes say the two wheel circles are root circles, and that adjacent
    ''' flanks are joined by a fillet surface that does not take part in meshing.
    ''' </summary>
    Private Sub ButtonC8_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC8.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－全歯面－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に，全歯面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ホイールの２つの円は歯底円を表します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】省略しますが，歯底の隣り合う歯面は歯底円筒に接する凹曲面"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　（すみ肉曲面）で結ばれます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】この凹曲面は逃げでかみ合いには関与しません．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/歯面例.png"

        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' The longest page, with three headed sections in one text: surface construction, tooth
    ''' profiles and tooth trace. Each section follows the same heading, blank row, bullet pattern
    ''' as the single-topic pages.
    ''' </summary>
    Private Sub ButtonC9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonC9.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－歯面構成－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図にインボリュートヘリコイド歯面と，歯面基準の基礎円筒と基"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　礎平面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】基礎円筒と基礎平面がころがり接触するとき，基礎平面上の直線"
        Instance.TextBox3.Text += vbCrLf + "　　　      は基礎平面上を移動します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】インボリュートヘリコイドは，この基礎平面上の直線が回転と共に歯"
        Instance.TextBox3.Text += vbCrLf + "　　　     　車の座標空間に対 して相対的に描く曲面です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        ' A second heading inside the same page. It starts after a space-only row instead of a
        ' bare vbCrLf, so the visible gap matches that of the first heading.
        Instance.TextBox3.Text += vbCrLf + "　－歯形－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯面上には幾つかの歯形があります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】１つは基礎平面による断面歯形で，直線歯形です．これは歯面母"
        Instance.TextBox3.Text += vbCrLf + "　　　      線でもあります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】１つは軸直角平面による断面歯形で，インボリュート歯形です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】１つは歯直角平面による断面歯形で，曲線歯形です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】１つは軸平面による断面歯形で，曲線歯形です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯面上の曲線は広い意味で歯形です．触線もその１つです．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　－歯すじ－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ピッチ面と歯面の交線が歯すじになります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】すなわち，ピッチ円筒と歯面の交線であるツルマキ線になります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】これは，ピッチ円筒による歯面の断面歯形で，歯形の一種でもあり"
        Instance.TextBox3.Text += vbCrLf + "　　　      ます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/歯面　インボリュートヘリコイドＷ.png"

        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' Wired through the Handles clause to SectionCButton10, not to a ButtonC10 control. The method
    ''' name plays no part in the wiring, so renaming the control means updating this clause.
    ''' </summary>
    Private Sub ButtonC10_Click(sender As System.Object, e As System.EventArgs) Handles SectionCButton10.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－歯面母線－"
        Instance.TextBox3.Text += vbCrLf
        ' The page text refers to the upper and lower halves of the diagram, so the image loaded
        ' below must keep that layout for the description to stay accurate.
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図上に示すように，歯面と基礎平面の交線が歯面母線となります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】インボリュートヘリコイド歯面は歯面母線の線織面です．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図下にウォームとホイールのインボリュートヘリコイド歯面の母線"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/歯面母線.png"

        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' Like the previous handler, it is connected by its Handles clause to a SectionCButton
    ''' control. The text describes the involute profile as the intersection of the helicoid with a
    ''' plane at right angles to the axis.
    ''' </summary>
    Private Sub ButtonC11_Click(sender As System.Object, e As System.EventArgs) Handles SectionCButton11.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－インボリュート歯形－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図上に示すように，インボリュートヘリコイドと軸直角平面の交線"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　がインボリュート歯形となります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図下にウォームとホイールの歯面上のインボリュート歯形を示し"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　ます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/歯面　インボリュート歯形Ｗ.png"

        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' Helix page. The text relates the helix angle on the pitch cylinder and on the base cylinder
    ''' to the tangent of the helix at each cylinder.
    ''' </summary>
    Private Sub ButtonC12_Click(sender As System.Object, e As System.EventArgs) Handles SectionCButton12.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－つる巻き線－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図上に示すように，インボリュートヘリコイドと歯車軸を軸とする円"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　筒の交線はつるまき線を描きます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ピッチ円筒上のつるまき線方向の接線と歯車軸の角度がピッチ円筒"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　上のねじれ角となります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】基礎円筒上のつるまき線方向の接線と歯車軸の角度が基礎円筒上"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　のねじれ角となります．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図下にウォームとホイールの歯面上のツルマキ線を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/歯面　つる巻き線Ｗ.png"

        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' Contact-line page. Apart from the heading and the image path, it has the same two-bullet
    ''' structure as the generator-line and involute-profile pages.
    ''' </summary>
    Private Sub ButtonC13_Click(sender As System.Object, e As System.EventArgs) Handles SectionCButton13.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－触線－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図上に示すように，インボリュートヘリコイド上には触線が描かれ"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　ます．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図下にウォームとホイールの歯面上の触線を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"
        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/触線.png"

        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' The worm and wheel handedness pages differ only in their heading, sentence and image path.
    ''' Keep them in step when editing either one.
    ''' </summary>
    Private Sub ButtonC14_Click(sender As System.Object, e As System.EventArgs) Handles SectionCButton14.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－左右のねじれと歯面（ウォームの場合）－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に，ウォームの場合の左右ねじれ歯面と左右歯面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/ウォーム歯面例.png"

        ' Loads the worm example image. Like every other handler, it depends on the file being
        ' present under the executable's System folder at run time.
        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

    ''' <summary>
    ''' Wheel counterpart of the previous handler. It resets the text and swaps the diagram in the
    ''' same order, so a missing image again leaves the updated text in place.
    ''' </summary>
    Private Sub ButtonC15_Click(sender As System.Object, e As System.EventArgs) Handles SectionCButton15.Click
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－左右のねじれと歯面（ホイールの場合）－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図に，ホイールの場合の左右ねじれ歯面と左右歯面を示します．"
        Instance.TextBox3.Text += vbCrLf + "　　　"

        'PictureBox4
        Dim strPath4 As String = GetExeAppPath() & "/System/画像/歯面/ホイール歯面例.png"

        ' Assigning a new Image replaces the one PictureBox4 was showing. Nothing else in this
        ' file keeps a reference to the image.
        Dim image4 As Image = Image.FromFile(strPath4)
        Instance.PictureBox4.Image = image4
    End Sub

End Class
