' Shows a series of help pages about the tooth-surface reference, plus one overview page on tooth
' surfaces. Each button handler clears a text box reached through Instance, fills it with a fixed
' block of explanatory Japanese text, and then loads a matching picture from a folder under the
' path GetExeAppPath returns. Every handler keeps the same order, text first and image second. If
' loading the image throws, the new text is already visible while the picture box still holds the
' previous topic's image. ButtonB3 to ButtonB12 all share TextBox2 and PictureBox3, so each click
' replaces whatever another B button left there. ButtonC1 instead writes to TextBox3 and
' PictureBox4, and the controls are the only state that carries over between clicks.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Introductory page of the tooth-surface reference topic, naming the base plane and base
    ''' cylinder. The other B handlers repeat this exact pattern with different text and a different
    ''' image file.
    ''' </summary>
    Private Sub ButtonB4_Click(sender As Object, e As EventArgs) Handles ButtonB4.Click

        ' Assigning rather than appending discards the text of any earlier topic. Because the box
        ' starts with one line break and every appended line is prefixed with another, the text
        ' begins CR LF CR LF followed by the heading. The heading therefore sits on the third
        ' line, below two blank ones.
        Instance.TextBox2.Text = vbCrLf
        Dim s_path As String
        Dim load As Image

        Instance.TextBox2.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' Appending vbCrLf alone yields an empty line; this is how paragraphs are separated in
        ' every handler here.
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここでは歯面を構成する上で基準となる歯面基準を視覚的に示しま"
        ' A line that starts with extra full-width spaces and has no bullet continues the sentence
        ' above it. The sentence is wrapped by hand so it lines up under the bullet text, so
        ' rewording means moving the break between the two literals.
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯面基準としては，｢基礎平面｣や｢基礎円筒｣があります．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－歯面基準－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に，歯面基準の諸図を示します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基礎円筒と基礎平面はインボリュートヘリコイド歯面構成の構成要素"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　となります．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】設計基準点を通る歯面法線と歯車１軸に平行な直線の共面が基礎平"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　面です．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯車軸を軸とし基礎平面に接する円筒が基礎円筒です．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基礎円筒母線は基礎円筒と基礎平面の接線です．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基礎平面上歯形は歯面と基礎平面の交線です．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】以上はウォームとホイールの両歯車で言えます．それぞれは１，２を"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　末尾に付して区別します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基礎平面１と基礎平面２は設計基準点を通る歯面法線で交差します．"
        Instance.TextBox2.Text &= vbCrLf

        ' The path joins the folder from GetExeAppPath with a fixed relative path written with
        ' forward slashes, which Windows file APIs accept as separators. The file name, Japanese
        ' characters included, must match the file on disk exactly.
        s_path = GetExeAppPath() & "/System/画像/歯面基準/歯面基準.png"
        ' Image.FromFile throws if the file is missing or is not a valid image. No handler here
        ' catches it, so the exception leaves the handler after the text above has already been
        ' written.
        load = Image.FromFile(s_path)
        ' Assigning replaces the image shown by whichever topic was selected before in the same
        ' picture box.
        Instance.PictureBox3.Image = load

    End Sub

    ''' <summary>
    ''' Detail page for the base plane and base cylinder, paired with the detailed reference image.
    ''' </summary>
    Private Sub ButtonB5_Click(sender As Object, e As EventArgs) Handles ButtonB5.Click

        Instance.TextBox2.Text = vbCrLf
        Dim s_path As String
        Dim load As Image


        Instance.TextBox2.Text &= vbCrLf & "　－基礎平面－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基礎平面は基礎円筒に接し歯車軸の共通垂線に平行な平面からの角"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　度で表します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここではこの角度を基礎平面角とよびます．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基礎平面上には，設計基準点を通る歯面法線と歯形接線（歯面母線）"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　の軌跡がのります．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯面法線は会線（接触点軌跡線）に一致します．"
        Instance.TextBox2.Text &= vbCrLf
        ' A line made only of full-width spaces renders as a blank-looking spacer before the next
        ' heading.
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　－基礎円筒－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基礎円筒の大きさはウォームの場合は小さく，ホイールの場合は大きい"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　と言えます．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基礎円筒の大小は切り下げに関係し，小さいウォームは切り下げに強い"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　と言えます．"
        Instance.TextBox2.Text &= vbCrLf

        ' Same folder as the introductory page, differing only in file name.
        s_path = GetExeAppPath() & "/System/画像/歯面基準/歯面基準詳細.png"
        load = Image.FromFile(s_path)
        Instance.PictureBox3.Image = load

    End Sub

    ''' <summary>
    ''' Explains how the tooth surface relates to the base plane, including a rolling-contact
    ''' analogy. It is the longest B page, but its structure matches the others.
    ''' </summary>
    Private Sub ButtonB6_Click(sender As Object, e As EventArgs) Handles ButtonB6.Click

        Instance.TextBox2.Text = vbCrLf
        Dim s_path As String
        Dim load As Image


        Instance.TextBox2.Text &= vbCrLf & "　－歯面と基礎平面－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図はウォーム歯面と基礎平面の合成図です．"
        ' A line holding only full-width spaces looks the same as appending vbCrLf alone, which
        ' other paragraphs use instead.
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基礎円筒と基礎平面は回転と共にころがり接触し，基礎平面上の任意"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　の直線は基礎平面上を平行移動します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ころがり接触の状況は，直線が描かれたトイレットペーパーを回転させ"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ながら一定方向に引き出す状況にたとえられます．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】このとき，直線は歯面母線となり，歯車の静止座標系で歯面を形成しま"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】これは，トイレットペーパーの回転を止めて直線が描かれたトイレット"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ペーパーを展開する状況にもたとえられます．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】回転と共に，歯面と基礎平面の交線である歯面母線は基礎平面上を"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　移動します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯面母線を通り基礎平面に垂直な平面は，歯面母線で歯面と接します．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】この平面を歯面とし歯面母線と共に基礎平面上を平行移動するラック"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　を考えます．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここで，歯車とラックは歯面母線でかみ合い条件を満たし，歯面母線は"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　歯車とラックの接触線となります．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ラック歯面は歯車の静止座標系で平面群となり，その包絡面が歯面とな"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　ります．"
        Instance.TextBox2.Text &= vbCrLf

        s_path = GetExeAppPath() & "/System/画像/歯面基準/歯面と基礎平面.png"
        load = Image.FromFile(s_path)
        Instance.PictureBox3.Image = load

    End Sub

    ''' <summary>
    ''' Page on the line of action, shown with the image of contact-line trajectories on the base
    ''' planes.
    ''' </summary>
    Private Sub ButtonB7_Click(sender As Object, e As EventArgs) Handles ButtonB7.Click

        Instance.TextBox2.Text = vbCrLf
        Dim s_path As String
        Dim load As Image


        Instance.TextBox2.Text &= vbCrLf & "　－会線－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図は歯面基準と「歯面と基準ラックの接触線軌跡面」の合成図です．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】各基礎平面上には，歯車と基準ラックの接触線とその軌跡がのります．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯車１，２の接触点は両接触線の交点であり，会線は両基礎平面の交"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　線になります．"
        Instance.TextBox2.Text &= vbCrLf

        ' The file name differs from the page heading, so a renamed image must be updated here and
        ' not looked up by the heading text.
        s_path = GetExeAppPath() & "/System/画像/歯面基準/基礎平面上接触線軌跡.png"
        load = Image.FromFile(s_path)
        Instance.PictureBox3.Image = load
    End Sub

    ''' <summary>
    ''' Worm version of the hand-of-helix page. It differs from the ButtonB9 wheel version only in
    ''' its heading, one sentence and the image file.
    ''' </summary>
    Private Sub ButtonB8_Click(sender As Object, e As EventArgs) Handles ButtonB8.Click
        Instance.TextBox2.Text = vbCrLf
        Dim s_path As String
        Dim load As Image

        Instance.TextBox2.Text &= vbCrLf & "　－ねじれ方向と歯面基準（ウォーム）－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に，ウォームの各ねじれ方向の歯面基準を示します．"
        Instance.TextBox2.Text &= vbCrLf

        ' The full-width parentheses in the file name are part of the name and must match the file
        ' on disk.
        s_path = GetExeAppPath() & "/System/画像/歯面基準/歯面基準例（ウォーム）.png"
        load = Image.FromFile(s_path)
        Instance.PictureBox3.Image = load
    End Sub

    ''' <summary>
    ''' Wheel counterpart of ButtonB8, writing to the same text box and picture box.
    ''' </summary>
    Private Sub ButtonB9_Click(sender As Object, e As EventArgs) Handles ButtonB9.Click
        Instance.TextBox2.Text = vbCrLf
        Dim s_path As String
        Dim load As Image

        Instance.TextBox2.Text &= vbCrLf & "　－ねじれ方向と歯面基準（ホイール）－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に，ホイールの各ねじれ方向の設計基準を示します．"
        Instance.TextBox2.Text &= vbCrLf

        s_path = GetExeAppPath() & "/System/画像/歯面基準/歯面基準例（ホイール）.png"
        load = Image.FromFile(s_path)
        Instance.PictureBox3.Image = load
    End Sub

    ''' <summary>
    ''' Describes two display modes, one based on gear specifications and one on machining
    ''' specifications. It writes them as two headed sections in one text and shows a single image
    ''' covering both.
    ''' </summary>
    Private Sub ButtonB3_Click(sender As Object, e As EventArgs) Handles ButtonB3.Click

        Instance.TextBox2.Text = vbCrLf
        Dim s_path As String
        Dim load As Image

        Instance.TextBox2.Text &= vbCrLf & "　－歯車諸元系表示－　　"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】表示は歯車諸元に従います．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯車諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　心に表示されます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ピッチ円筒はこの設計基準点を通ります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ラック歯面はこの設計基準点を通り，ラック歯面に接する歯面は近く"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　を通ります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        ' The second section is appended without resetting the box, so both modes appear together
        ' in one scrollable text.
        Instance.TextBox2.Text &= vbCrLf & "　－加工諸元系表示－　　"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】表示は加工諸元に従います．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】加工諸元は歯車諸元と異なり軸間距離が標準歯車と同じです．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】加工諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　　心に表示されます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"

        ' One image serves both sections; no handler switches the picture per section.
        s_path = GetExeAppPath() & "/System/画像/歯面基準/表示タイプ.png"
        load = Image.FromFile(s_path)
        Instance.PictureBox3.Image = load


    End Sub

    ''' <summary>
    ''' Page on the left and right flanks, with a second heading on the tooth-profile tangent. Both
    ''' headings share one text and one image.
    ''' </summary>
    Private Sub ButtonB10_Click(sender As Object, e As EventArgs) Handles ButtonB10.Click
        Instance.TextBox2.Text = vbCrLf
        Dim s_path As String
        Dim load As Image

        Instance.TextBox2.Text &= vbCrLf & "　－左右歯面と歯面基準－"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に，左右歯面の歯面基準を各諸元，各ねじれ方向毎に示します．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここで，歯面歯面の設計基準は共通垂線を軸に回転対称となります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        ' The heading text carries a trailing half-width space before its closing dash; keep it if
        ' the look must stay identical.
        Instance.TextBox2.Text &= vbCrLf & "　－歯形接線 －"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】基礎平面上の歯形接線は歯面と基礎平面の交線であり回転と共に平行"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　移動します．図示される歯形接線はその１つです．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"


        s_path = GetExeAppPath() & "/System/画像/歯面基準/左右歯面.png"
        load = Image.FromFile(s_path)
        Instance.PictureBox3.Image = load
    End Sub

    ''' <summary>
    ''' Page on left- and right-hand helix, again one text block followed by one image.
    ''' </summary>
    Private Sub ButtonB11_Click(sender As Object, e As EventArgs) Handles ButtonB11.Click
        Instance.TextBox2.Text = vbCrLf
        Dim s_path As String
        Dim load As Image

        Instance.TextBox2.Text &= vbCrLf & "　－左右ねじれと歯面基準－"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図に，左右ねじれの歯面基準を各諸元，各歯面毎に示します．左右の"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　歯面は左右ねじれで逆にとります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】ここで，左右ねじれの歯面基準は歯車１軸と共通垂線を含む平面に対し"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　て左右対称になります．"
        Instance.TextBox2.Text &= vbCrLf & "　　　"

        s_path = GetExeAppPath() & "/System/画像/歯面基準/左右ねじれ.png"
        load = Image.FromFile(s_path)
        Instance.PictureBox3.Image = load
    End Sub

    ''' <summary>
    ''' Example page overlaying tooth-surface analysis on the reference analysis, shown for a
    ''' standard gear.
    ''' </summary>
    Private Sub ButtonB12_Click(sender As Object, e As EventArgs) Handles ButtonB12.Click
        Instance.TextBox2.Text = vbCrLf
        Dim s_path As String
        Dim load As Image

        Instance.TextBox2.Text &= vbCrLf & "　－歯面基準と歯面－"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図は，歯面基準解析の後に歯面解析を重ね合わせた場合の例です．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】歯車は標準歯車の場合です．"
        Instance.TextBox2.Text &= vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】右図より，歯面基準と歯面の関係が把握できます．"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　"


        ' The last handler in the B series; like the others, it leaves the picture box holding
        ' this image until another B button is pressed.
        s_path = GetExeAppPath() & "/System/画像/歯面基準/同時解析.png"
        load = Image.FromFile(s_path)
        Instance.PictureBox3.Image = load
    End Sub

    ''' <summary>
    ''' Unlike the B handlers, this one fills TextBox3 and PictureBox4, so it leaves the
    ''' tooth-surface-reference page untouched. Its image comes from the 歯面 folder rather than 歯面基準.
    ''' </summary>
    Private Sub ButtonC1_Click(sender As Object, e As EventArgs) Handles ButtonC1.Click
        Instance.TextBox3.Text = vbCrLf
        Dim s_path As String
        Dim load As Image

        Instance.TextBox3.Text &= vbCrLf & "　－概要－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】本歯車の歯面はウォームおよびホイール共にインボリュートヘリコイド"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　です．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】この歯面により，歯形論的に正確なかみあいが可能となります．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】正確なかみあいとは常に歯車１，２の角速度比が一定であるということ"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　です．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】角速度比が一定でないと荷重変動，騒音等が発生します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】従って，正しい歯面を確保することは重要となります．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】ここでは，正確に計算されたインボリュートヘリコイド歯面を多面的に"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】以下ではまず標準歯形の場合を中心に述べ，しかる後に転位歯形の"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　場合について述べます．"

        ' The file name has a full-width space between its two words, which must be kept for the
        ' file lookup to succeed.
        s_path = GetExeAppPath() & "/System/画像/歯面/歯面　概要Ｗ.png"
        load = Image.FromFile(s_path)
        Instance.PictureBox4.Image = load
    End Sub

End Class
