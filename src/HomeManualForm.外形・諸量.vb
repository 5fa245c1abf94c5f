Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

#Region "ボタンE3ｂ"
    '--------------
    'ボタンE3ｂ
    '--------------
    Private Sub ButtonE3b_Click(sender As System.Object, e As System.EventArgs) Handles ButtonE3b.Click
        ' Assigning rather than appending clears the previous page, so each button shows only its
        ' own text. The leading vbCrLf leaves one empty line at the top. All handlers write
        ' through Instance, not Me, so the text and picture go to whatever form Instance refers
        ' to.
        Instance.TextBox4b.Text = vbCrLf
        '-----------------------------------------------
        '外形
        '-----------------------------------------------
        Instance.TextBox4b.Text &= vbCrLf & "　－外形諸図Ａ－"
        ' A bare vbCrLf and a vbCrLf followed by full-width spaces both show as an empty line. The
        ' trailing spaces add nothing visible.
        Instance.TextBox4b.Text &= vbCrLf
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】右図に，外形諸図Ａを示します．"
        ' Each paragraph is one bullet line followed by an empty line, and the text appears top to
        ' bottom in the same order as these &= statements.
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】図は下記３種類の歯面の外形です．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"

        ' The sentence above promises three kinds, and exactly three item lines follow, so adding
        ' or removing an item means changing that count too. Eight full-width spaces of indent set
        ' the items apart from the bullet text.
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　　ウォーム"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　　ホイール"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　　基準ラック"

        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '-----------------------------------------------
        Dim picn As String = GetExeAppPath() & "/System/画像/外形/外形諸図Ａ.png"
        ' Image.FromFile throws if the file is missing or is not a readable image, and it keeps
        ' the file locked while the Image is alive. The text above has already been replaced by
        ' then, so a missing picture leaves the new text beside the previous picture.
        Dim img As Image = Image.FromFile(picn)
        ' The new Image replaces whatever picture the box showed before. How it fits the box
        ' depends on the PictureBox settings, not on this handler.
        Instance.PictureBox4b.Image = img

    End Sub
#End Region

#Region "ボタンE4ｂ"
    '--------------
    'ボタンE4ｂ
    '--------------
    Private Sub ButtonE4b_Click(sender As System.Object, e As System.EventArgs) Handles ButtonE4b.Click
        ' Same pattern as ButtonE3b: reset TextBox4b to one empty line, append the page line by
        ' line, then load the picture into PictureBox4b.
        Instance.TextBox4b.Text = vbCrLf
        '-----------------------------------------------
        '外形
        '-----------------------------------------------
        Instance.TextBox4b.Text &= vbCrLf & "　－外形諸図Ｂ－"
        Instance.TextBox4b.Text &= vbCrLf
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】右図に，外形諸図Ｂを示します．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】図は下記５種類の図の外形です．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"

        ' Five names are listed to match the count of five in the sentence above. Later paragraphs
        ' split them as three assembly views plus two single-part outlines, so 3 + 2 must still
        ' equal the length of this list if it changes.
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　　解析図"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　　解析図Ｂ"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　　解析図Ｓ"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　　ウォーム図"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　　ホイール図"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】上記の３種類はアセンブリタイプで表示します．"
        ' The three kinds this paragraph calls assembly type are the first three list entries. The
        ' last two, the worm and wheel views, are the single outlines named in the next paragraph.
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】２種類は，ウォームとホイールの単独の外形を示します．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】これらの図により歯車の外形，外観が把握できます．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】ラックの厚さはモジュールの（2.5）倍，縦横の大きさは仮想の大"
        ' The rack paragraph gives the thickness as 2.5 times the module. For a module of 2 that
        ' reads as 5, but the factor is only text here, and nothing in this handler computes it.
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　きさです．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"


        '-----------------------------------------------
        Dim picn As String = GetExeAppPath() & "/System/画像/外形/外形例.png"
        ' Every E-series page loads from the same 外形 folder below the path GetExeAppPath returns,
        ' and only the file name differs from page to page.
        Dim img As Image = Image.FromFile(picn)
        Instance.PictureBox4b.Image = img

    End Sub
#End Region

#Region "ボタンE5ｂ"
    '--------------
    'ボタンE5ｂ
    '--------------
    Private Sub ButtonE5b_Click(sender As System.Object, e As System.EventArgs) Handles ButtonE5b.Click
        ' This page has one short paragraph. The picture carries the dimension relations.
        Instance.TextBox4b.Text = vbCrLf
        '-----------------------------------------------
        '寸法
        '-----------------------------------------------
        Instance.TextBox4b.Text &= vbCrLf & "　－寸法－"
        Instance.TextBox4b.Text &= vbCrLf
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】右図に，ウォームとホイールの外形の関係寸法を示します．"
        ' Traced through, the text is an empty line, the heading, an empty line, the bullet and a
        ' last line of three full-width spaces, five lines in all.
        Instance.TextBox4b.Text &= vbCrLf & "　　　"

        '-----------------------------------------------
        Dim picn As String = GetExeAppPath() & "/System/画像/外形/外形　ウォーム外形.png"
        ' The file name has a full-width space between its two words, and the path string must
        ' keep that exact character to find the file.
        Dim img As Image = Image.FromFile(picn)
        Instance.PictureBox4b.Image = img

    End Sub
#End Region

#Region "ボタンE6ｂ"
    '--------------
    'ボタンE6ｂ
    '--------------
    Private Sub ButtonE6b_Click(sender As System.Object, e As System.EventArgs) Handles ButtonE6b.Click
        ' Three bullets follow, and the last one wraps over two lines. The picture loaded at the
        ' end shows several outline examples for this design-balance page.
        Instance.TextBox4b.Text = vbCrLf
        '-----------------------------------------------
        'バランス設計
        '-----------------------------------------------
        Instance.TextBox4b.Text &= vbCrLf & "　－バランス設計－"
        Instance.TextBox4b.Text &= vbCrLf
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】右図に，各種外形例を示します．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】基本諸元に応じて種々の外形が得られます．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】設計に当たっては，目的，使用条件に応じた外形のバランス設計"
        ' This continuation has six full-width spaces, which is the three-space indent plus the
        ' three characters of 【□】, so the wrapped text starts in the same column as the text after
        ' the marker.
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　が重要となります．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '-----------------------------------------------
        Dim picn As String = GetExeAppPath() & "/System/画像/外形/各種外形例.png"
        Dim img As Image = Image.FromFile(picn)
        Instance.PictureBox4b.Image = img

    End Sub
#End Region

#Region "ボタンE7ｂ"
    '--------------
    'ボタンE7ｂ
    '--------------
    Private Sub ButtonE7b_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The Handles clause wires this handler to Button1.Click, not to a control named
        ' ButtonE7b, so it runs when Button1 is clicked. Renaming either control means keeping the
        ' Handles clause in step.
        Instance.TextBox4b.Text = vbCrLf
        '-----------------------------------------------
        '外形
        '-----------------------------------------------
        Instance.TextBox4b.Text &= vbCrLf & "　－かみあい歯幅－"
        Instance.TextBox4b.Text &= vbCrLf
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】歯車の基本諸元が決まると会線（接触点軌跡線）が定まります．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】また，かみあい長さ（会線の内，実際にかみあいに関与する部"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　分の長さ）とかみ合い率も定まります．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        ' The long sentences on this page are split at a fixed width by hand. Continuation lines
        ' start with the same full-width indent so they align under the text after 【□】.
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】かみあい歯幅はこのかみあい長さおよびかみあい率を確保する"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　ために必要な歯幅です．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　－ピッチ歯幅－"
        Instance.TextBox4b.Text &= vbCrLf
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】ピッチ歯幅はかみ合い率１を確保するたに必要な歯幅で，一対"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　の歯車としてかみ合うために必要な最低歯幅です．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　－歯幅と外形－"
        Instance.TextBox4b.Text &= vbCrLf
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】右図に，各歯幅の場合の外形例を示します．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】ウォームの歯幅はかみあい歯幅，ピッチ歯幅等を参考にかみあ"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　い歯幅より大きめに設定することが望ましいと言えます．ホイー"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　ルの歯幅はかみあい歯幅が小さいのでさらに大きくとることが必"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　要となります．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '-----------------------------------------------
        Dim picn As String = GetExeAppPath() & "/System/画像/外形/歯幅と外形.png"
        ' The picture shows the outline for each face-width case discussed above.
        Dim img As Image = Image.FromFile(picn)
        Instance.PictureBox4b.Image = img

    End Sub
#End Region

#Region "ボタンE8ｂ"
    '--------------
    'ボタンE8ｂ
    '--------------
    Private Sub ButtonE8b_Click(sender As System.Object, e As System.EventArgs) Handles ButtonE8b.Click
        ' This page has two headed sections, tooth profile with shift and the gear-spec display.
        ' It ends on a line of six full-width spaces instead of a bare vbCrLf.
        Instance.TextBox4b.Text = vbCrLf
        '-----------------------------------------------
        '転位の例
        '-----------------------------------------------
        Instance.TextBox4b.Text &= vbCrLf & "　－転位歯形の場合－"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】転位表示タイプは歯車諸元系表示に従います．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】外形は歯面やねじれ方向の左右差で変わりません．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】右図は標準歯形の場合と転位歯形の場合の外形の例です．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】標準歯形の場合と転位歯形の場合では大きさが異なります．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        '
        Instance.TextBox4b.Text &= vbCrLf & "　－歯車諸元系表示－　　"
        ' The long run of full-width spaces before this heading shows as a blank separator line
        ' between the two sections.
        Instance.TextBox4b.Text &= vbCrLf
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】表示は歯車諸元に従います．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        ' The continuation line below uses seven full-width spaces rather than six, so it sits one
        ' character further in than the other wrapped lines.
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】歯車諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　心に表示されます．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        ' The three paragraphs that follow each refer back to the design reference point
        ' introduced just above, so their order matters for the reader.
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　"
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】ピッチ円筒はこの設計基準点を通ります．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】ラック歯面はこの設計基準点を通り，ラック歯面に接する歯面は近く"
        ' This continuation also has seven full-width spaces. To align it with the six-space
        ' continuations elsewhere, remove one space.
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　　を通ります．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　"
        '
        Dim picn As String = GetExeAppPath() & "/System/画像/外形/転位歯形.png"
        ' The picture compares the outline of a standard profile with a shifted one, matching the
        ' paragraphs above about the difference in size.
        Dim img As Image = Image.FromFile(picn)
        Instance.PictureBox4b.Image = img

    End Sub

#End Region

#Region "ボタンE9ｂ"
    '--------------
    'ボタンE9ｂ
    '--------------
    Private Sub ButtonE9b_Click(sender As System.Object, e As System.EventArgs) Handles ButtonE9b.Click
        ' The blank line after the second paragraph is a bare vbCrLf, while the others carry
        ' full-width spaces. Both show the same way.
        Instance.TextBox4b.Text = vbCrLf
        '-----------------------------------------------
        '外形と歯面
        '-----------------------------------------------
        Instance.TextBox4b.Text &= vbCrLf & "　－外形と歯面－"
        Instance.TextBox4b.Text &= vbCrLf
        '
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】右図は，外形解析の後に歯面解析を重ね合わせた場合の例です．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】歯車は標準歯車の場合です．"
        Instance.TextBox4b.Text &= vbCrLf
        Instance.TextBox4b.Text &= vbCrLf & "　　　【□】右図より，外形と歯面の関係が把握できます．"
        Instance.TextBox4b.Text &= vbCrLf & "　　　　　　"
        '
        Dim picn As String = GetExeAppPath() & "/System/画像/外形/同時解析.png"
        ' The image path is the string GetExeAppPath returns followed by a fixed relative part
        ' that begins with a forward slash, so the images must sit in that layout below that
        ' folder.
        Dim img As Image = Image.FromFile(picn)
        Instance.PictureBox4b.Image = img

    End Sub
#End Region

#Region "ボタン23"
    '--------------
    'ボタン23
    '--------------
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        ' Unlike the E-series pages, this page and Button21 write to TextBox7 and PictureBox7, a
        ' separate text and picture pair, so TextBox4b keeps its content. Each &= reads the whole
        ' current Text, builds a longer string and assigns it back, so the more than sixty appends
        ' here update the box once per line.
        Instance.TextBox7.Text = vbCrLf
        '---------------------
        '概要
        '---------------------
        Instance.TextBox7.Text &= vbCrLf & "　－概要－"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】次の設計項目を計算して表示します．"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　主要諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　設計諸量"
        Instance.TextBox7.Text &= vbCrLf

        '
        Instance.TextBox7.Text &= vbCrLf & "　－設計諸量－"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】設計諸量は基本諸元により定まります．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】設計諸量は諸元，諸元（設計図関連），その他の諸量です．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】これらは設計，製作，評価する上で必要なあるいは有効な数値"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　であり重要です．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】諸元は転位等を考慮した諸元です．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】諸元は下記の種類があります．"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　標準諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　転位諸元"
        ' These two entries use ten full-width spaces instead of six, which places them under 転位諸元
        ' as its two kinds. The later paragraphs name 加工諸元 and 使用諸元 the same way.
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　　　　加工諸元"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　　　　使用諸元"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【※】詳細は諸元取説を参照ください．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　－標準諸量－"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】標準諸量は転位零，誤差無の場合の設計諸量です．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】標準諸元は標準諸量の１つです．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　－転位諸量－　　"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】転位諸量は転位や誤差がある場合の設計諸量です．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】転位や誤差等がある場合，歯面加工と使用時では軸間距離が"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　異なり，かみあい状況も異なります．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】その為に，諸元を一元的に扱うのが難しくなり，数種類の諸元が"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　必要となります．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】さらには，解析が相当複雑となります．"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　"
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】ここでは，転位や誤差等があるときの諸元を転位諸量（転位等諸"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　量）と呼びます．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】転位諸元は転位諸量の１つです．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】転位時の転位諸元としては加工諸元，使用諸元があります．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　計諸元です．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　計諸元です．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】これらの諸元は複雑，多岐に亘りますので，必要に応じて取捨選"
        Instance.TextBox7.Text &= vbCrLf & "　　　　　　　択してご使用ください．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　－表示タイプ選択－"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】表示タイプ選択は無効です．"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　－注意－"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【※】表記のない長さの単位はｍｍ，角度の単位は度（°）です．"
        Instance.TextBox7.Text &= vbCrLf
        '----------------------
        Dim picn As String = GetExeAppPath() & "/System/画像/各種諸元/概要.png"
        ' Images for this pair of pages come from the 各種諸元 folder instead of 外形, and the picture
        ' goes to PictureBox7 so it appears beside TextBox7.
        Dim img As Image = Image.FromFile(picn)
        Instance.PictureBox7.Image = img
    End Sub

#End Region

#Region "ボタン21"
    '-------------
    'ボタン21 
    '-------------
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Assignment clears whatever Button23 left in TextBox7, so the two pages never mix.
        Instance.TextBox7.Text = vbCrLf
        '----------------
        '主要諸元
        '----------------
        Instance.TextBox7.Text &= vbCrLf & "　－主要諸元設計－　　"
        Instance.TextBox7.Text &= vbCrLf
        '
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】右図に主要諸元表を示します．"
        Instance.TextBox7.Text &= vbCrLf
        '------------------------
        Dim picn As String = GetExeAppPath() & "/System/画像/各種諸元/主要諸元.png"
        Dim img As Image = Image.FromFile(picn)
        Instance.PictureBox7.Image = img

    End Sub
#End Region

End Class
