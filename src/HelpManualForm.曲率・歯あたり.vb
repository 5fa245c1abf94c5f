' Fills a help window with explanatory pages about tooth-surface curvature and tooth contact. Each
' button handler clears one text box, appends a fixed Japanese explanation line by line, then
' loads a matching PNG figure into the picture box beside it. The curvature pages (the B buttons)
' share TextBox1 and PictureBox2 on Instance, and the contact pages (the C buttons) share TextBox2
' and PictureBox3, so a click replaces whatever page was last shown in that pair. No handler
' depends on another having run first. The only shared state is those controls and the image
' folders under the path from GetExeAppPath.
Partial Public Class HelpManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the page for curvature 1 of tooth surface 1, at the design reference point and along
    ''' the contact line. Its text also states that curvature 1 comes out smaller than curvature 2.
    ''' </summary>
    Private Sub ButtonB5_Click(sender As Object, e As EventArgs) Handles ButtonB5.Click

        ' Assigning here, rather than appending, discards the previous page. Starting from one
        ' newline, and then adding the newline placed before the heading, puts the heading on the
        ' third visual line: Text becomes CRLF, CRLF, then the heading.
        Instance.TextBox1.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        ' Each += builds a new string and reassigns the Text property, so the box is rewritten
        ' once per appended line. Appends that are only vbNewLine produce the blank spacer rows
        ' between bullet items.
        Instance.TextBox1.Text += vbNewLine + "　－曲率１－"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】右図に設計基準点および会線上での歯面１の曲率１を示します．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】曲率は接触点を始点とし曲率方向または逆方向を向く直線で表します．"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】曲率は直線が曲率方向を向くとき正，逆方向を向くとき負を示します．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】直線の長さは曲率の大きさを示します．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】曲率１は曲率２に比べ小さくなります．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox1.Text += vbNewLine

        ' The figure path is the application path plus a relative folder written with forward
        ' slashes, which Windows file APIs accept as separators. The file name must match the
        ' shipped image exactly, including its full-width characters.
        K1 = GetExeAppPath() + "/System/画像/曲率/曲率１.png"

        ' Image.FromFile throws if the file is missing or is not a valid image. The text has
        ' already been rewritten above, so a failure here leaves the new text beside the previous
        ' figure.
        Figure = Image.FromFile(K1)
        ' The loaded image replaces the picture box content. Image.FromFile keeps the file open
        ' for as long as the image object lives.
        Instance.PictureBox2.Image = Figure

    End Sub

    ''' <summary>
    ''' Curvature 1 per twist hand, variant (a): left and right twist, each with left and right
    ''' flanks, at the design reference point. Follows the same clear, append, load sequence as
    ''' ButtonB5.
    ''' </summary>
    Private Sub ButtonB6_Click(sender As Object, e As EventArgs) Handles ButtonB6.Click

        Instance.TextBox1.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox1.Text += vbNewLine + "　－ねじれと曲率１（ａ）－"
        Instance.TextBox1.Text += vbNewLine
        ' The sentence is split across two appends with a full-width indent, so the break falls at
        ' a fixed place in the text instead of wherever it would wrap.
        Instance.TextBox1.Text += vbNewLine + "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　曲率１を示します．"
        Instance.TextBox1.Text += vbNewLine

        K1 = GetExeAppPath() + "/System/画像/曲率/ねじれと曲率１（ａ）.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox2.Image = Figure

    End Sub

    ''' <summary>
    ''' Variant (b) of the twist page. It has the same layout as ButtonB6, but its text and figure
    ''' refer to curvature along the contact line instead of at the design reference point.
    ''' </summary>
    Private Sub ButtonB7_Click(sender As Object, e As EventArgs) Handles ButtonB7.Click

        Instance.TextBox1.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox1.Text += vbNewLine + "　－ねじれと曲率１（ｂ）－"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での曲率"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　１を示します．"
        Instance.TextBox1.Text += vbNewLine

        K1 = GetExeAppPath() + "/System/画像/曲率/ねじれと曲率１（ｂ）.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox2.Image = Figure

    End Sub

    ''' <summary>
    ''' Page for curvature 2 of tooth surface 2. Apart from the heading, the surface number and the
    ''' comparison line, its text mirrors ButtonB5 line for line.
    ''' </summary>
    Private Sub ButtonB8_Click(sender As Object, e As EventArgs) Handles ButtonB8.Click

        Instance.TextBox1.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox1.Text += vbNewLine + "　－曲率２－"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】右図に設計基準点および会線上での歯面２の曲率２を示します．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】曲率は接触点を始点とし曲率方向または逆方向を向く直線で表します．"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】曲率は直線が曲率方向を向くとき正，逆方向を向くとき負を示します．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】直線の長さは曲率の大きさを示します．"
        Instance.TextBox1.Text += vbNewLine
        ' This sentence is the counterpart of the comparison in ButtonB5. Editing one without the
        ' other would make the two pages contradict each other.
        Instance.TextBox1.Text += vbNewLine + "　　　【□】曲率２は曲率１に比べ大きくなります．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox1.Text += vbNewLine

        K1 = GetExeAppPath() + "/System/画像/曲率/曲率２.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox2.Image = Figure

    End Sub

    ''' <summary>
    ''' Twist page (a) for curvature 2. Its text and file name differ from ButtonB6 only in the
    ''' curvature number.
    ''' </summary>
    Private Sub ButtonB9_Click(sender As Object, e As EventArgs) Handles ButtonB9.Click

        Instance.TextBox1.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox1.Text += vbNewLine + "　－ねじれと曲率２（ａ）－"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　曲率２を示します．"
        Instance.TextBox1.Text += vbNewLine

        K1 = GetExeAppPath() + "/System/画像/曲率/ねじれと曲率２（ａ）.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox2.Image = Figure

    End Sub

    ''' <summary>
    ''' Twist page (b) for curvature 2, the contact-line counterpart of ButtonB9.
    ''' </summary>
    Private Sub ButtonB10_Click(sender As Object, e As EventArgs) Handles ButtonB10.Click

        Instance.TextBox1.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox1.Text += vbNewLine + "　－ねじれと曲率２（ｂ）－"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での曲率"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　２を示します．"
        Instance.TextBox1.Text += vbNewLine

        K1 = GetExeAppPath() + "/System/画像/曲率/ねじれと曲率２（ｂ）.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox2.Image = Figure

    End Sub

    ''' <summary>
    ''' Relative-curvature page. It reuses the sign and length conventions of the curvature pages
    ''' and adds two statements: relative curvature lies close to curvature 2 because curvature 1 is
    ''' small, and larger relative curvature means wear occurs more easily.
    ''' </summary>
    Private Sub ButtonB11_Click(sender As Object, e As EventArgs) Handles ButtonB11.Click

        Instance.TextBox1.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox1.Text += vbNewLine + "　－相対曲率－"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】右図に設計基準点および会線上での相対曲率を示します．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】曲率は接触点を始点とし曲率方向または逆方向を向く直線で表します．"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】曲率は直線が曲率方向を向くとき正，逆方向を向くとき負を示します．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】直線の長さは曲率の大きさを示します．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】曲率１が小さいので相対曲率は曲率２に近い値となります．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】相対曲率は摩耗と関係します．大きいほど摩耗しやすいと言えます．"
        Instance.TextBox1.Text += vbNewLine

        K1 = GetExeAppPath() + "/System/画像/曲率/相対曲率.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox2.Image = Figure

    End Sub

    ''' <summary>
    ''' Twist page (a) for relative curvature, at the design reference point.
    ''' </summary>
    Private Sub ButtonB12_Click(sender As Object, e As EventArgs) Handles ButtonB12.Click

        Instance.TextBox1.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox1.Text += vbNewLine + "　－ねじれと相対曲率（ａ）－"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　相対曲率を示します．"
        Instance.TextBox1.Text += vbNewLine

        K1 = GetExeAppPath() + "/System/画像/曲率/ねじれと相対曲率（ａ）.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox2.Image = Figure

    End Sub

    ''' <summary>
    ''' Twist page (b) for relative curvature, along the contact line.
    ''' </summary>
    Private Sub ButtonB13_Click(sender As Object, e As EventArgs) Handles ButtonB13.Click

        Instance.TextBox1.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox1.Text += vbNewLine + "　－ねじれと相対曲率（ｂ）－"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での相対"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　曲率を示します．"
        Instance.TextBox1.Text += vbNewLine

        K1 = GetExeAppPath() + "/System/画像/曲率/ねじれと相対曲率（ｂ）.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox2.Image = Figure

    End Sub

    ''' <summary>
    ''' The longest curvature page. It covers profile-shifted teeth and then a second section on
    ''' mesh-parameter display, both written into TextBox1 as one page with one figure.
    ''' </summary>
    Private Sub ButtonB14_Click(sender As Object, e As EventArgs) Handles ButtonB14.Click

        Instance.TextBox1.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox1.Text += vbNewLine + "　－転位歯形の場合－"
        ' Here the spacer lines carry trailing full-width spaces instead of being bare newlines.
        ' Either way they show as blank rows.
        Instance.TextBox1.Text += vbNewLine + "　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】転位表示タイプはかみあい諸元系表示に従います．"
        Instance.TextBox1.Text += vbNewLine + "　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】右図は転位歯形の場合の相対曲率の例です．"
        Instance.TextBox1.Text += vbNewLine + "　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】転位に従って会線が移動し，この上の曲率も変化します．"
        Instance.TextBox1.Text += vbNewLine + "　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】転位の曲率は，標準の曲率と同様の形態を示します．"
        Instance.TextBox1.Text += vbNewLine + "　　　"
        ' The second heading is part of the same page text, so the next B-button click replaces
        ' both sections together.
        Instance.TextBox1.Text += vbNewLine + "　－かみあい諸元系表示－　　"
        Instance.TextBox1.Text += vbNewLine
        Instance.TextBox1.Text += vbNewLine + "　　　【□】表示はかみあい諸元に従います．"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】静止座標系は歯車諸元と同じです．"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】かみあい諸元の設計基準点は歯車軸の共通垂線外にあり，この点"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　　を中心に表示されます．"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】この設計基準点は会線上の点でかみあいを考える上での設計基準"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　　点となります．"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　"
        Instance.TextBox1.Text += vbNewLine + "　　　【□】ピッチ円筒はピッチ円錐となり，ピッチ円錐や歯面等はこの設計基準"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　　点を通ります．"
        Instance.TextBox1.Text += vbNewLine + "　　　　　　"


        ' Only one figure is loaded even though the text has two sections. It is the image the
        ' first section describes as an example of relative curvature for a shifted profile.
        K1 = GetExeAppPath() + "/System/画像/曲率/転位歯形.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox2.Image = Figure

    End Sub

    ''' <summary>
    ''' The contact handlers write to TextBox2 and PictureBox3, a separate pair from the curvature
    ''' pages, so showing a contact page leaves the curvature text and figure untouched.
    ''' </summary>
    Private Sub ButtonC1_Click(sender As Object, e As EventArgs) Handles ButtonC1.Click

        Instance.TextBox2.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        ' The overview text explains that contact at the contact point is the same for surfaces 1
        ' and 2, while after rotation it appears on each surface as the trace of that
        ' instantaneous contact along the contact line.
        Instance.TextBox2.Text += vbNewLine + "　－概要－"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】歯あたりはかみあい，摩耗等に関係します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】接触点での瞬間的な歯あたりは歯面１，２で同じですが，各歯車の"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　回転後の歯あたりは瞬間的歯あたりの軌跡で，歯面上の触線に沿"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　って現れます．"
        Instance.TextBox2.Text += vbNewLine

        K1 = GetExeAppPath() + "/System/画像/歯あたり/概要.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox3.Image = Figure

    End Sub

    ''' <summary>
    ''' Settings page explaining surface selection, location selection, the clearance value, the
    ''' display count and direction choice. The figure is the settings screen image.
    ''' </summary>
    Private Sub ButtonC2_Click(sender As Object, e As EventArgs) Handles ButtonC2.Click

        Instance.TextBox2.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox2.Text += vbNewLine + "　－歯面選択－"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】歯あたりを表示したい歯面を１つ選択します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　（同時解析）"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】表示したい項目にチェックを入れてください．"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】選択場所の触線を選択した場合に有効です．"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　－場所選択－"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】表示したい場所を１つ選択します．設計基準点の場合，設計基準点での"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　歯あたりを表示します．触線の場合は，触線上の歯あたりを表示します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　－すきま設定－"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】歯あたりのすきまの値を設定します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　－表示数設定－"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】すべりの場合と共通です．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        ' The text tells the user that entering N yields N+1 displayed points. For example,
        ' entering 10 gives 11 points along the contact line.
        Instance.TextBox2.Text += vbNewLine + "　　　【□】触線上に表示する数です．Ｎ入力の場合はＮ+1が表示数になります．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】実際の歯あたりは分割数無限の場合の軌跡領域ですが，分割数が多す"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　ぎると計算に時間がかかりすぎます．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　－方向選択－"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】曲率の場合と共通です．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】方向選択によりその方向または全方向の歯あたり表示が可能です．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        ' This handler has no blank line before the path assignment, but the order is unchanged:
        ' text first, image last.
        K1 = GetExeAppPath() + "/System/画像/歯あたり/詳細設定.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox3.Image = Figure

    End Sub

    ''' <summary>
    ''' Analysis page. It defines contact as the region around the design reference point where the
    ''' gap between the relative surface and the tangent plane stays at or below a set value, and
    ''' describes how that region leaves a trace during rotation.
    ''' </summary>
    Private Sub ButtonC3_Click(sender As Object, e As EventArgs) Handles ButtonC3.Click

        Instance.TextBox2.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        ' The heading string ends in a long run of full-width spaces. They affect only how this
        ' line is laid out in the box.
        Instance.TextBox2.Text += vbNewLine + "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】ここでは，接触状況を示す値である幾何学的歯あたりを可視化して示し"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　ます．"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】歯あたりは，設計基準点および設計基準点を通る触線上の歯あたりを示"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　します．"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　－歯あたり－"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】右図に設計基準点での歯あたりの説明図を示します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】相対曲率を有する歯面を相対歯面とよびます．設計基準点を中心とする"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　領域で相対歯面と接平面のすきま（歯面１，２のすきま）が一定値以下の"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　領域が接触点での歯あたりとなります．"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】触線上の各点でもこれに準じます．"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】この瞬間的歯あたりは歯車回転と共に歯面上に棒状の軌跡を残します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　この軌跡が歯面の歯あたりです．"
        Instance.TextBox2.Text += vbNewLine

        K1 = GetExeAppPath() + "/System/画像/歯あたり/歯あたり.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox3.Image = Figure

    End Sub

    ''' <summary>
    ''' Page for surface-1 contact. It describes the single-direction straight-line form, the
    ''' all-direction radial form, the elliptical contact curve, and the band-shaped envelope along
    ''' the contact line.
    ''' </summary>
    Private Sub ButtonC4_Click(sender As Object, e As EventArgs) Handles ButtonC4.Click

        Instance.TextBox2.Text = vbNewLine
        Dim K1 As String
        Dim Figure As System.Drawing.Image

        Instance.TextBox2.Text += vbNewLine + "　－歯面１歯あたり－"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】右図に設計基準点および歯面１の触線上での歯あたり１を示します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        ' The text states that any drawn contact extending beyond the tooth surface is excluded
        ' from the actual contact.
        Instance.TextBox2.Text += vbNewLine + "　　　【□】歯面からはみ出した歯あたり表示部は実際の歯あたりから除外し"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　ます．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】接触点での歯あたり方向は曲率方向に準じます．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】各点での歯あたりは各点を始点とし曲率方向を向く直線で表します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】直線の長さは歯あたりの大きさを示します．"
        Instance.TextBox2.Text += vbNewLine

        ' From here the text switches from the single-direction representation to the
        ' all-direction one, which the remaining lines build on.
        Instance.TextBox2.Text += vbNewLine + "　　　【□】歯あたり方向が全方向の場合は，放射状直線群で示します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】また，放射状直線群の先端を結ぶ曲線で示します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】この曲線は各点での歯あたり領域を示し楕円状の形状を示します．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】ここではこの楕円状曲線を歯あたり曲線と呼びます．"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　"
        Instance.TextBox2.Text += vbNewLine + "　　　【□】歯面全体の歯あたりは，触線上の分割数が無限の場合で，接触"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　点での歯あたりの触線上軌跡となります．"
        Instance.TextBox2.Text += vbNewLine
        Instance.TextBox2.Text += vbNewLine + "　　　【□】歯面全体の歯あたりの境界線は，歯あたり曲線の触線上軌跡の包"
        Instance.TextBox2.Text += vbNewLine + "　　　　　　絡線で，触線に沿った帯状となります．"
        Instance.TextBox2.Text += vbNewLine

        ' The last handler loads its figure the same way as the others. A missing surface-1
        ' contact image makes FromFile throw after the new text is already in TextBox2.
        K1 = GetExeAppPath() + "/System/画像/歯あたり/歯面１歯あたり.png"

        Figure = Image.FromFile(K1)
        Instance.PictureBox3.Image = Figure

    End Sub

End Class
