' Shows help pages for the design-reference and tooth-surface-reference topics: each button click
' writes a fixed block of Japanese explanation into a text box and loads a matching PNG diagram
' into a picture box. The A-group handlers all write to TextBox77 and PictureBox1, while the
' B-group handlers write to TextBox2 and PictureBox3, so the two panels keep their last topic
' independently. Every handler goes through Instance rather than Me, so it updates whichever form
' object Instance refers to. Each handler follows the same order: reset the text, append the
' lines, then build the image path from GetExeAppPath and load the file. No handler reads any
' input, so the handlers can be clicked in any order.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    '■-------------------------　－設計基準面と基準ラック－
    Private Sub ButtonA9_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA9.Click
        ' This plain assignment discards whatever the previous button wrote, and every later line
        ' appends with &=, so removing or reordering it would stack one topic onto another.
        Instance.TextBox77.Text = vbNewLine
        ' Each entry is prefixed with vbNewLine, and a lone "&= vbNewLine" adds an empty spacer
        ' line. Headings are indented by one full-width space and bullets by three, and
        ' continuation lines are indented further so a wrapped sentence sits under the text that
        ' follows the 【□】 marker.
        Instance.TextBox77.Text &= vbNewLine & "　－設計基準面と基準ラック－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】設計，かみあい，加工等を論じる場合，基準ラックを考えます．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図は設計基準面等とラック歯面の解析図Ｓの合成図です．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】設計基準面上にはラックの歯形，歯面法線（会線），圧力角等を考える"
        ' A sentence too long for one line continues here without a marker, so a line added in the
        ' middle of a sentence must keep this deeper indent instead of starting a new bullet.
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　ことができます．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】圧力角は歯車中心線と歯形接線の角度，すなわち歯車中心垂直線と"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　歯面法線の角度です．"
        Instance.TextBox77.Text &= vbNewLine
        ' The diagram path is the application path from GetExeAppPath joined with a relative path
        ' that uses forward slashes. The folder and file names, including full-width characters,
        ' must match the file on disk exactly, or loading fails.
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/設計基準面と基準ラック.png"
        ' Image.FromFile throws when the file is missing or is not a valid image. Nothing here
        ' catches it, so the text box would already show the new topic while the picture box still
        ' shows the previous diagram. The loaded Image also keeps its file open for as long as it
        ' lives.
        Dim B2 As Image = Image.FromFile(A2)
        ' Assigning Image replaces the diagram shown for the previous topic. Because the text is
        ' written first, the text and the picture change one after the other rather than together.
        Instance.PictureBox1.Image = B2
    End Sub
    ''' <summary>
    ''' This handler follows the same pattern as ButtonA9 with different text and image. The two
    ''' points about the gears 1 and 2 are written in the order the diagram explains them: first the
    ''' rack, then the gears generated from it.
    ''' </summary>
    Private Sub ButtonA10_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA10.Click
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－歯形寸法－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯形寸法はモジュールや圧力角等により決まります．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】まずモジュールや圧力角等により基準ラックの歯形寸法が決まります．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】次に，基準ラックにより創成された歯車１，２の歯形寸法が定まります．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】図の歯車１，２に対応する基準ラックは同一歯面で実質部を異にします．"
        Instance.TextBox77.Text &= vbNewLine
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/歯形寸法.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox1.Image = B2
    End Sub
    Private Sub ButtonA11_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA11.Click
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－ピッチ平面とピッチ円筒－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図にピッチ円筒とピッチ平面を示します．"
        ' Spacer lines in this handler carry trailing full-width spaces instead of being bare
        ' newlines, but they still show as blank lines in the box.
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ円筒１，２とピッチ平面は設計基準点でずりころがりで接します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ平面上の相対速度方向ですべり，相対速度方向に垂直な方向"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　でころがります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        ' This file name contains a full-width space and a full-width Ｗ, so it must match the file
        ' on disk exactly.
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/設計基準　ピッチ円筒Ｗ.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox1.Image = B2
    End Sub
    Private Sub ButtonA12_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA12.Click
        ' This handler overwrites the same TextBox77 as the ButtonA11 pitch-cylinder page, so only
        ' one of the two explanations is visible at a time.
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－相対速度－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に基準ピッチ点における歯車速度，相対速度等を示します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】これらの速度はピッチ平面上にのります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】基準ラックの速度は歯車中心垂直線方向です．各歯車のこの方向の速"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　度成分は基準ラックの速度に一致します．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】すなわち，歯車１，２間の相対速度は設計基準面に垂直な方向となりま"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　す．"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯面は相対速度に接するように設定されます．"
        Instance.TextBox77.Text &= vbNewLine
        ' The final append leaves a line of indent spaces at the end of the text, after the blank
        ' line above.
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/設計基準　ピッチ平面Ｗ.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox1.Image = B2
    End Sub
    Private Sub ButtonA13_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA13.Click
        ' The pitch page has more bullets than the other A handlers, but it uses the same single
        ' reset followed by appends, so its length does not change how it works.
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－ピッチ－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に各種ピッチを示します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】これらのピッチはピッチ平面上にのります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチのベクトル図は速度図に対応し相似形となります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ平面上で，相対速度に垂直な方向，すなわち歯筋に垂直な方向"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　のピッチが歯直角ピッチです．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ平面上で，歯車２軸に垂直な方向のピッチが歯車２の正面ピッチ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　で，歯車１の軸方向ピッチです．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ平面上で，歯車１軸に垂直な方向のピッチが歯車１の正面ピッチ"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　で，歯車２の軸方向ピッチですが，これはあまり使用されません．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ウォームとホイール，ラックの歯直角ピッチは等しくなります．"
        Instance.TextBox77.Text &= vbNewLine
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/ピッチ.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox1.Image = B2
    End Sub
    ''' <summary>
    ''' ButtonA14 and ButtonA15 differ only in the heading, the one sentence and the image file
    ''' (worm-based or wheel-based), so a change to one is usually needed in the other as well.
    ''' </summary>
    Private Sub ButtonA14_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA14.Click
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－ねじれ方向と設計基準（ウォーム主体）－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に，各ねじれ方向の設計基準（ウォーム主体）を示します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/設計基準例（ウォーム主体）.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox1.Image = B2
    End Sub
    Private Sub ButtonA15_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA15.Click
        ' The wheel-based page resets the box in the same way, so switching between it and the
        ' worm-based page leaves no leftover text.
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－ねじれ方向と設計基準（ホイール主体）－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に，各ねじれ方向の設計基準（ホイール主体）を示します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/設計基準例（ホイール主体）.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox1.Image = B2
    End Sub
    ''' <summary>
    ''' This one handler writes three headed sections into the box (the gear-data, meshing-data and
    ''' machining-data display types) and shows one image that covers all three. The sections are
    ''' separated only by indent-space spacer lines, so a new section needs its own heading line.
    ''' </summary>
    Private Sub ButtonA3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA3.Click
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－歯車諸元系表示－　　"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】表示は歯車諸元に従います．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯車諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　心に表示されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ円筒はこの設計基準点を通ります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ラック歯面はこの設計基準点を通り，ラック歯面に接する歯面は近く"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　を通ります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        ' The second section starts with a heading at the same indent as the first, with no
        ' further reset, so its text follows directly after the first section.
        Instance.TextBox77.Text &= vbNewLine & "　－かみあい諸元系表示－　　"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】表示はかみあい諸元に従います．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】静止座標系は歯車諸元と同じです．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】かみあい諸元の設計基準点は歯車軸の共通垂線外にあり，この点"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　を中心に表示されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】この設計基準点は会線上の点でかみあいを考える上での設計基準"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　点となります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ円筒はピッチ円錐となり，ピッチ円錐や歯面等はこの設計基準"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　点を通ります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        ' The third section is appended after the second in the same way. Its last bullet is
        ' followed by one spacer line before the image is loaded.
        Instance.TextBox77.Text &= vbNewLine & "　－加工諸元系表示－　　"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】表示は加工諸元に従います．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】加工諸元は歯車諸元と異なり軸間距離が標準歯車と同じです．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】加工諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　　心に表示されます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        ' A single image file is used for all three display types described above.
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/表示タイプ.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox1.Image = B2
    End Sub
    ''' <summary>
    ''' This handler shows the left and right tooth-surface design references. Like the others, it
    ''' writes a heading, explanatory bullets, a spacer and then the image.
    ''' </summary>
    Private Sub ButtonA16_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA16.Click
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－左右歯面と設計基準－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に，左右歯面の設計基準を各諸元，各ねじれ方向毎に示します．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ここで，左右歯面の設計基準は共通垂線を軸に回転対称となります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/左右歯面.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox1.Image = B2
    End Sub
    ''' <summary>
    ''' This handler has the same shape as ButtonA16, but its first bullet wraps onto a continuation
    ''' line.
    ''' </summary>
    Private Sub ButtonA17_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA17.Click
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－左右ねじれと設計基準－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図に，左右ねじれの設計基準を各諸元，各歯面毎に示します．左右の"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　歯面は左右ねじれで逆にとります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】ここで，左右ねじれの設計基準は歯車１軸と共通垂線を含む平面に対し"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　て左右対称になります．"
        Instance.TextBox77.Text &= vbNewLine & "　　　"
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/左右ねじれ.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox1.Image = B2
    End Sub
    ''' <summary>
    ''' This handler describes a combined design-reference and tooth-surface analysis image, drawn
    ''' in the standard-gear case.
    ''' </summary>
    Private Sub ButtonA18_Click(sender As System.Object, e As System.EventArgs) Handles ButtonA18.Click
        Instance.TextBox77.Text = vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　－設計基準と歯面－"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図は，設計基準解析の後に歯面解析を重ね合わせた場合の例です．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】歯車は標準歯車の場合です．"
        Instance.TextBox77.Text &= vbNewLine
        Instance.TextBox77.Text &= vbNewLine & "　　　【□】右図より，設計基準と歯面の関係が把握できます．"
        Instance.TextBox77.Text &= vbNewLine & "　　　　　　"
        Dim A2 As String = GetExeAppPath() & "/System/画像/設計基準/同時解析.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox1.Image = B2
    End Sub

    '■-------------------------　－概要－
    Private Sub ButtonB1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonB1.Click
        ' As in the A handlers, this assignment clears the previous B topic before the appends
        ' build the new text.
        Instance.TextBox2.Text = vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　－概要－"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】本歯車の歯面はインボリュートヘリコイドです．"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】この歯面の基準は基礎円筒と基礎平面です．"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【★】基礎円筒と基礎平面は歯面の設計，加工等を考える上で重要な要素"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　です．"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox2.Text &= vbNewLine & "　　　【★】また，切り下げを考える上での重要な要素となります．"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】ここでは，この基礎円筒と基礎平面を示します．"
        Instance.TextBox2.Text &= vbNewLine
        ' The last sentence here has no trailing spacer line, so the text ends directly after the
        ' wrapped continuation line.
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】以下ではまず標準歯形の場合を中心に述べ，しかる後に転位歯形の"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　場合について述べます．"
        ' The B-group images come from the 歯面基準 folder rather than 設計基準. The file name contains a
        ' full-width space and a full-width Ｗ, and it must match the file on disk.
        Dim A2 As String = GetExeAppPath() & "/System/画像/歯面基準/歯面基準　概要Ｗ.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox3.Image = B2
    End Sub
    ''' <summary>
    ''' The □ items are only text listing the selectable entries for tooth surfaces 1 and 2. This
    ''' handler does not read or change any selection controls.
    ''' </summary>
    Private Sub ButtonB2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonB2.Click
        Instance.TextBox2.Text = vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　－歯面１基準選択－"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】以下の項目から表示したい項目を選択します．複数選択が可能です．"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　□基礎平面１"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　□基礎円筒１"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　□同母線"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　□歯面法線１"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　□歯形接線１"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　"
        ' The tooth-surface-2 section repeats the layout of section 1 with the numbers changed, so
        ' items added to one list usually need a matching line in the other.
        Instance.TextBox2.Text &= vbNewLine & "　－歯面２基準選択－"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】以下の項目から表示したい項目を選択します．複数選択が可能です．"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　□基礎平面２"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　□基礎円筒２"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　□同母線"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　□歯面法線２"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　　□歯形接線２"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　"
        ' This last section only tells the user where the display type is chosen. It is followed
        ' by the same image-loading steps as every other handler, here targeting PictureBox3.
        Instance.TextBox2.Text &= vbNewLine & "　－転位表示タイプ－"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】表示タイプはホーム画面で選択します．"
        Instance.TextBox2.Text &= vbNewLine & "　　　"
        Dim A2 As String = GetExeAppPath() & "/System/画像/歯面基準/歯面基準選択.png"
        Dim B2 As Image = Image.FromFile(A2)
        Instance.PictureBox3.Image = B2
    End Sub

End Class
