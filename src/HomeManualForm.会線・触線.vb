' Click handlers that turn the form into a two-panel help viewer for gear meshing: the D-series
' buttons show the 会線 pages and the E-series buttons show the 触線 pages. Every handler follows the
' same sequence. It rebuilds a text box line by line, then loads one picture from the
' application's System/画像 folder into a picture box. The D handlers write only to
' Instance.TextBox1 and Instance.PictureBox2, and the E handlers write only to Instance.TextBox4
' and Instance.PictureBox5, so neither group overwrites the other's panel. No handler reads any
' state, so buttons can be pressed in any order and each click replaces whatever its panel showed.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the page on profile-shifted tooth forms and on the meshing-parameter display. Text
    ''' and picture are replaced rather than appended to, so repeated clicks always give the same
    ''' page.
    ''' </summary>
    Private Sub ButtonD11_Click(sender As Object, e As EventArgs) Handles ButtonD11.Click
        ' Assigning with = discards the previous page. Every later line uses += with a leading
        ' vbCrLf, so the text begins with two line breaks and the heading lands on the third line
        ' (break, break, heading).
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　－転位歯形の場合－"

        ' Lines holding only full-width spaces, or an empty string after vbCrLf, act as blank
        ' separators between 【□】 items. The full-width spaces that start continuation lines keep
        ' hand-wrapped sentences indented under their marker.
        Instance.TextBox1.Text += vbCrLf & "　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】転位表示タイプはかみあい諸元系表示に従います．"
        Instance.TextBox1.Text += vbCrLf & "　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】右図は標準歯形の場合と転位歯形の場合の会線の例です．"
        Instance.TextBox1.Text += vbCrLf & "　　　"
        ' 【★】 marks a key point, unlike the plain 【□】 items. The sentence is broken by hand across
        ' three appends, so rewording it means re-balancing those breaks to keep the indent.
        Instance.TextBox1.Text += vbCrLf & "　　　【★】Ｘ軸方向から見た右側面図では，標準歯形の場合には左右の"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　会線が一直線（歯車設計基準面上にある）に並びますが，転位"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　歯形の場合は左右の歯面で上下に分離し平行移動します．"
        Instance.TextBox1.Text += vbCrLf & "　　　"
        Instance.TextBox1.Text += vbCrLf & "　－かみあい諸元系表示－　　"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　【□】表示はかみあい諸元に従います．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】静止座標系は歯車諸元と同じです．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】かみあい諸元の設計基準点は歯車軸の共通垂線外にあり，この点"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　を中心に表示されます．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】この設計基準点は会線上の点でかみあいを考える上での設計基準"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　点となります．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】ピッチ円筒はピッチ円錐となり，ピッチ円錐や歯面等はこの設計基準"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　点を通ります．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        ' The image is loaded only after the text is complete. If the file is missing or is not a
        ' readable image, Image.FromFile throws here, leaving the new text shown beside the
        ' previous picture.
        Dim exepath As String
        ' GetExeAppPath's result is joined to a forward-slash relative path, which Windows file
        ' APIs accept. Folder and file names must match the files on disk character for character.
        exepath = GetExeAppPath() + "/System/画像/会線/転位歯形.png"
        Dim myImage As Image = Image.FromFile(exepath)
        Instance.PictureBox2.Image = myImage
    End Sub

    ''' <summary>
    ''' Contact-ratio page. It contrasts meshing face width with pitch face width and states the
    ''' ratio εQ = LQ/te.
    ''' </summary>
    Private Sub ButtonD12_Click(sender As Object, e As EventArgs) Handles ButtonD12.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　－かみあい率－"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】右図にかみ合い率の説明図を示します．"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】図左上は歯幅がかみあい歯幅以上の場合の会線（解析図Ｓ，平"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　面図）を示します．会線の長さはかみあい長さを示します．かみ"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　あい歯幅はかみ合い長さ，かみ合い率を確保するために必要な"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　歯幅です．"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】図右上は歯幅がピッチ歯幅の場合の会線（解析図Ｓ，平面図）を"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　示します．この場合の会線の長さは法線ピッチとなります．ピッ"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　チ歯幅はかみ合い率１となる歯幅で，かみ合いを確保するため"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　に必要な最低歯幅です．"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】１つの歯面が実際にかみ合う長さLQと，法線ピッチｔｅの比がかみ"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　あい率εQとなります．"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】すなわち，右図において，左側会線と右側会線の長さの比がか"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　みあい率となります．"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】式で表せば，　　"
        ' Worked example of the displayed formula: a contact length LQ of 15 with a normal pitch
        ' te of 10 gives εQ = 1.5, which meets the text's requirement of a ratio above 1. LQ equal
        ' to te gives exactly 1, the pitch face width case the text describes.
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　　　εQ＝LQ/ｔｅ"
        Instance.TextBox1.Text += vbCrLf & "　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】かみあいを確保するにはかみ合い率を１より大きくすることが必"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　要です．"
        Instance.TextBox1.Text += vbCrLf & "　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】かみ合い率の計算値は設計の諸量設計や各種設計で示されます．"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】図左下は歯幅がかみあい歯幅の場合の外形（解析図，斜視図）"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　を示します．"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】図右下は歯幅がピッチ歯幅の場合の外形（解析図，斜視図）を"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　示します．"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】左側外形と右側外形の歯幅の大きさの比がほぼかみあい率εQ"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　となりますので，図よりかみあい率と外形の関係の感覚的把握"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　が可能となります．"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　"
        Dim exepath As String
        ' Same load pattern as the other handlers. This picture goes into PictureBox2 and replaces
        ' whichever D-page image was showing.
        exepath = GetExeAppPath() + "/System/画像/会線/かみあい率.png"
        Dim myImage As Image = Image.FromFile(exepath)
        Instance.PictureBox2.Image = myImage
    End Sub

    ''' <summary>
    ''' Analysis page. It lists the analyses combined in the picture and explains that each flank's
    ''' 会線 lies on the design reference plane and on both of that flank's base planes.
    ''' </summary>
    Private Sub ButtonD13_Click(sender As Object, e As EventArgs) Handles ButtonD13.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　－解析図－"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】右図は以下の解析の合成図です．歯形は標準，歯面は左右歯面の場"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　合です．（左右歯面関連の区別はRLで区別します．）"
        Instance.TextBox1.Text += vbCrLf & ""
        ' The ◎ group names and ■ items are lined up with runs of full-width spaces. Their
        ' alignment depends on those spaces having the same width as the characters on the lines
        ' above.
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　◎設計基準　　■設計基準面"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　　　　　　　　　　　■歯面法線"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　◎歯面基準　　■基礎平面１"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　　　　　　　　　　　■歯面法線"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　　　　　　　　　　　■基礎円筒１"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　　　　　　　　　　　■基礎平面２"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　　　　　　　　　　　■歯面法線"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　　　　　　　　　　　■基礎円筒２"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　◎会線　　　　 　■会線"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　－会線と基準各面の関係－"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】右歯面の会線は設計基準面上にあります．"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】また，右歯面の会線は右歯面の基礎平面１と基礎平面２上にあります．"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】従って，右歯面の会線は設計基準面と右歯面の基礎平面１と基礎平面"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　２の交線になります．"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】左歯面の会線も同様です．"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】ここで，左右歯面の会線は基準面上にあります．"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】なお，会線と上記のすべての面は設計基準点を通ります．"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　 【□】以上の関係が右図より見て取れます．"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　"
        Dim exepath As String
        exepath = GetExeAppPath() + "/System/画像/会線/会線と基準.png"
        Dim myImage As Image = Image.FromFile(exepath)
        Instance.PictureBox2.Image = myImage
    End Sub

    ''' <summary>
    ''' Overlay of tooth-surface analysis on the 会線 analysis for a standard gear. The text is short,
    ''' so the picture carries most of this page.
    ''' </summary>
    Private Sub ButtonD14_Click(sender As Object, e As EventArgs) Handles ButtonD14.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　－会線と歯面－"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　【□】右図は，会線解析の後に歯面解析を重ね合わせた場合の例です．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】歯車は標準歯車の場合です．"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　【□】右図より，会線と歯面の関係が把握できます．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Dim exepath As String
        exepath = GetExeAppPath() + "/System/画像/会線/同時解析.png"
        Dim myImage As Image = Image.FromFile(exepath)
        Instance.PictureBox2.Image = myImage
    End Sub

    ''' <summary>
    ''' The same overlay for a shifted gear with two threads and module 2, as the text states. It
    ''' explains that the 会線 moves outward, shortens, and lowers the contact ratio compared with the
    ''' standard case shown by ButtonD14.
    ''' </summary>
    Private Sub ButtonD15_Click(sender As Object, e As EventArgs) Handles ButtonD15.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　－会線と歯面２－"
        Instance.TextBox1.Text += vbCrLf & ""
        Instance.TextBox1.Text += vbCrLf & "　　　【□】右図は，２条モジュール２の転位歯車の場合の例です．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】会線解析の後に歯面解析を重ね合わせた場合です．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】右側面図より，標準の場合に比べ会線が外側に移動しているのがわ"
        Instance.TextBox1.Text += vbCrLf & "　　　 　　　　かります．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】その為，標準の場合に比べ会線が短くなり，かみあい率が下がります．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Dim exepath As String
        exepath = GetExeAppPath() + "/System/画像/会線/会線と歯面２.png"
        Dim myImage As Image = Image.FromFile(exepath)
        Instance.PictureBox2.Image = myImage
    End Sub

    ''' <summary>
    ''' First 触線 page. From here on the handlers write to TextBox4 and PictureBox5, so the panel
    ''' filled by the D buttons keeps its content.
    ''' </summary>
    Private Sub ButtonE1_Click(sender As Object, e As EventArgs) Handles ButtonE1.Click
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text += vbCrLf & "　－概要－"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【□】歯面上の接触点の軌跡線は触線とよばれます．"
        Instance.TextBox4.Text += vbCrLf & "　　　　　　"
        Instance.TextBox4.Text += vbCrLf & "　　　【□】一対の触線は接触点軌跡線上で接触しながら回転を伝えます．"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【□】ここでは，この触線および回転と共に空間上に描かれる触線の軌跡を"
        Instance.TextBox4.Text += vbCrLf & "　　　　　　示します．"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【□】歯面上の歯当たりはこの触線に沿ってなされます．"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【★】従って，触線は歯面の動力伝達，強度，磨耗等を考える上で重要です．"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【□】以下ではまず標準歯形の場合を中心に述べ，しかる後に転位歯形の"
        Instance.TextBox4.Text += vbCrLf & "　　　　　　　場合について述べます．"
        Dim exepath As String
        ' This file name contains two ASCII spaces and a full-width Ｗ. Both are part of the name
        ' and must be kept exactly, as must the same pattern in ButtonE5's path.
        exepath = GetExeAppPath() + "/System/画像/触線/触線  概要Ｗ.png"
        Dim myImage As Image = Image.FromFile(exepath)
        Instance.PictureBox5.Image = myImage
    End Sub

    ''' <summary>
    ''' Settings page. Gear selection allows several gears at once, and the display choice is either
    ''' the 触線 or its swept surface.
    ''' </summary>
    Private Sub ButtonE2_Click(sender As Object, e As EventArgs) Handles ButtonE2.Click
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text += vbCrLf & "　－歯車選択－"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【□】歯車選択の項目から解析したい歯車を選択します．複数選択が可能"
        Instance.TextBox4.Text += vbCrLf & "　　　　　　　です．"
        ' This line of full-width spaces spaces out the two sections. It shows as blank but is not
        ' empty, unlike the vbCrLf & "" lines.
        Instance.TextBox4.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox4.Text += vbCrLf & "　－各種選択－"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【□】触線か触線軌跡面のいずれかを選択します．"
        Instance.TextBox4.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Dim exepath As String
        exepath = GetExeAppPath() + "/System/画像/触線/詳細設定.png"
        Dim myImage As Image = Image.FromFile(exepath)
        Instance.PictureBox5.Image = myImage
    End Sub

    ''' <summary>
    ''' Introduces the analysis pages. It defines 触線 as the pair of curves on the two tooth surfaces
    ''' that touch while sliding and that pass through the design reference point.
    ''' </summary>
    Private Sub ButtonE3_Click(sender As Object, e As EventArgs) Handles ButtonE3.Click
        Instance.TextBox4.Text = vbCrLf
        ' The heading string carries a long run of trailing full-width spaces. They widen only
        ' that line and add no visible text.
        Instance.TextBox4.Text += vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【□】ここでは，歯車のかみあい，回転伝達の空間的要素である，触線，"
        Instance.TextBox4.Text += vbCrLf & "　　　　　　触線軌跡面等を視覚的に示します．"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　－触線－"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【□】右図に触線の諸図を示します．"
        Instance.TextBox4.Text += vbCrLf & "　　　"
        Instance.TextBox4.Text += vbCrLf & "　　　【□】歯面１と歯面２の歯面上の一対の曲線は，回転と共に，すべりながら"
        Instance.TextBox4.Text += vbCrLf & "　　　　　　接触します．"
        Instance.TextBox4.Text += vbCrLf & "　　　"
        Instance.TextBox4.Text += vbCrLf & "　　　【□】この曲線は設計基準点を通り，触線（歯面上の接触点軌跡線）とよば"
        Instance.TextBox4.Text += vbCrLf & "　　　　　　れます．"
        Instance.TextBox4.Text += vbCrLf & "　　　"
        Dim exepath As String
        exepath = GetExeAppPath() + "/System/画像/触線/触線.png"
        Dim myImage As Image = Image.FromFile(exepath)
        Instance.PictureBox5.Image = myImage
    End Sub

    ''' <summary>
    ''' Page on the surface that the 触線 sweeps through space as the gears rotate.
    ''' </summary>
    Private Sub ButtonE4_Click(sender As Object, e As EventArgs) Handles ButtonE4.Click
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text += vbCrLf & "　－触線の軌跡面－"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【□】右図に触線の軌跡面の諸図を示します．"
        Instance.TextBox4.Text += vbCrLf & "　　　"
        Instance.TextBox4.Text += vbCrLf & "　　　【□】触線は回転と共に空間上に触線の軌跡面を描がきます．"
        Instance.TextBox4.Text += vbCrLf & "　　　"
        Dim exepath As String
        exepath = GetExeAppPath() + "/System/画像/触線/触線軌跡面.png"
        Dim myImage As Image = Image.FromFile(exepath)
        Instance.PictureBox5.Image = myImage
    End Sub

    ''' <summary>
    ''' Detailed 触線 page for worm and wheel. The worm's line follows the helix, the wheel's follows
    ''' the tooth profile, and the two appear roughly perpendicular in the figure.
    ''' </summary>
    Private Sub ButtonE5_Click(sender As Object, e As EventArgs) Handles ButtonE5.Click
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text += vbCrLf & "　－触線（詳細）－"
        Instance.TextBox4.Text += vbCrLf & ""
        Instance.TextBox4.Text += vbCrLf & "　　　【□】右図にウォームとホイールの歯面と歯面上の触線を示します．"
        Instance.TextBox4.Text += vbCrLf & "　　　"
        Instance.TextBox4.Text += vbCrLf & "　　　【□】図では，ウォームの触線はツルマキ線に沿っています．"
        Instance.TextBox4.Text += vbCrLf & "　　　"
        Instance.TextBox4.Text += vbCrLf & "　　　【□】図では，ホイールの触線は歯形に沿っています．"
        Instance.TextBox4.Text += vbCrLf & "　　　"
        Instance.TextBox4.Text += vbCrLf & "　　　【□】図では，ウォームとホイールの触線は略直交するように見えます．"
        Instance.TextBox4.Text += vbCrLf & "　　　"
        Dim exepath As String
        exepath = GetExeAppPath() + "/System/画像/触線/触線  触線Ｗ.png"
        Dim myImage As Image = Image.FromFile(exepath)
        Instance.PictureBox5.Image = myImage
    End Sub
End Class
