' Fills two help panels of the form with explanatory Japanese text and a matching picture when a
' topic button is clicked. The C-series handlers write into TextBox2 and PictureBox3 and cover
' tooth contact, while the D-series handlers write into TextBox3 and PictureBox4 and cover
' undercut. Every handler follows the same order: it resets the text, appends fixed lines, then
' loads a PNG from below the directory returned by GetExeAppPath and assigns it to the picture
' box. The handlers share no state beyond these controls, reached through Instance, and each click
' replaces whatever the previous click in the same panel displayed.
Partial Public Class HelpManualForm
    Inherits System.Windows.Forms.Form

    Private Sub ButtonC5_Click(sender As Object, e As EventArgs) Handles ButtonC5.Click

        ' Assigning rather than appending discards the previous topic's text, and starting with a
        ' bare line break leaves one empty line above the heading.
        Instance.TextBox2.Text = vbCrLf

        ' Each appended piece begins with vbCrLf, so every string lands on its own line and the
        ' running text never ends with a trailing break.
        Instance.TextBox2.Text += vbCrLf + "　－ねじれと歯面１歯あたり（設計基準点）－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　歯面１歯あたりを示します．"
        Instance.TextBox2.Text += vbCrLf

        '図表示
        Dim Path As String = GetExeAppPath() + "/System/画像/歯あたり/ねじれと歯面１歯あたり（ｂ）.png"

        ' Image.FromFile throws if the file is missing or is not a valid image, so a broken
        ' install surfaces here as an exception out of the click handler.
        Dim img As Image = Image.FromFile(Path)

        ' The text is already written before the load above runs, so if the load throws, the panel
        ' shows the new text beside the previous topic's picture.
        Instance.PictureBox3.Image = img

    End Sub

    Private Sub ButtonC6_Click(sender As Object, e As EventArgs) Handles ButtonC6.Click
        ' Same reset-then-append pattern as the other C-series handlers, so the text box ends up
        ' holding only this topic.
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text += vbCrLf + "　－ねじれと歯面１歯あたり（触線上）－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の触線上での歯面"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　１歯あたりを示します．"
        Instance.TextBox2.Text += vbCrLf

        '図表示
        Dim Path As String = GetExeAppPath() + "/System/画像/歯あたり/ねじれと歯面１歯あたり（ｃ）.png"

        ' The relative path uses forward slashes, which Windows file APIs accept alongside
        ' backslashes, and it is joined by plain concatenation with GetExeAppPath.
        Dim img As Image = Image.FromFile(Path)

        Instance.PictureBox3.Image = img

    End Sub

    Private Sub ButtonC7_Click(sender As Object, e As EventArgs) Handles ButtonC7.Click

        ' This handler appends the longest text in the C series; the text box must allow multiple
        ' lines for the line breaks to show as separate lines.
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text += vbCrLf + "　－歯面２歯あたり－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に設計基準点および触線２上での歯あたり２を示します．"
        ' Strings made only of full-width spaces display as blank lines, just like a bare vbCrLf,
        ' and separate the bullet items visually.
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ここで，歯面からはみ出した歯あたり部は実際の歯あたりから除外"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　します．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】各点での歯あたり方向は曲率方向に準じます．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】各点での歯あたりは各点を始点とし曲率方向を向く直線で表します．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】直線の長さは歯あたりの大きさを示します．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】歯あたり方向が全方向の場合は，放射状直線群で示します．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】また，放射状直線群の先端を結ぶ曲線で示します．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】この曲線は各点での歯あたり領域を示し楕円状の形状を示します．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ここではこの楕円状曲線を歯あたり曲線と呼びます．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】歯面全体の歯あたりは，触線上の分割数が無限の場合で，接触"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　点での歯あたりの触線上軌跡となります．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】歯面全体の歯あたりの境界線は，歯あたり曲線の触線上軌跡の包"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　絡線で，触線に沿った帯状となります．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】接触点，会線上での歯あたりは歯あたり１の場合と同じです．"
        Instance.TextBox2.Text += vbCrLf


        '図表示
        Dim Path As String = GetExeAppPath() + "/System/画像/歯あたり/歯面２歯あたり.png"

        ' The loaded Image keeps its source file open for as long as the Image object lives, which
        ' is standard behaviour of Image.FromFile.
        Dim img As Image = Image.FromFile(Path)

        Instance.PictureBox3.Image = img

    End Sub

    Private Sub ButtonC8_Click(sender As Object, e As EventArgs) Handles ButtonC8.Click

        ' The heading and the image name mirror the ButtonC5 handler, swapping the single-tooth
        ' wording for the two-tooth wording and selecting the matching picture.
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text += vbCrLf + "　－ねじれと歯面２歯あたり（設計基準点）－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　歯面２歯あたりを示します．"
        Instance.TextBox2.Text += vbCrLf

        '図表示
        Dim Path As String = GetExeAppPath() + "/System/画像/歯あたり/ねじれと歯面２歯あたり（ｂ）.png"

        ' The image suffixes name the two variants, one for the design reference point and one
        ' along the contact line, and ButtonC9 loads the other.
        Dim img As Image = Image.FromFile(Path)

        Instance.PictureBox3.Image = img

    End Sub

    Private Sub ButtonC9_Click(sender As Object, e As EventArgs) Handles ButtonC9.Click

        ' Companion to ButtonC8, with the text and the image switched to the contact-line variant.
        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text += vbCrLf + "　－ねじれと歯面２歯あたり（触線上）－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の触線上での歯面"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　２歯あたりを示します．"
        Instance.TextBox2.Text += vbCrLf

        '図表示
        Dim Path As String = GetExeAppPath() + "/System/画像/歯あたり/ねじれと歯面２歯あたり（ｃ）.png"

        Dim img As Image = Image.FromFile(Path)

        Instance.PictureBox3.Image = img

    End Sub

    ''' <summary>
    ''' Although the method is named like the other C-series handlers, its Handles clause ties it to
    ''' CategoryButton10, so renaming that control in the designer must keep this clause in step.
    ''' </summary>
    Private Sub ButtonC10_Click(sender As Object, e As EventArgs) Handles CategoryButton10.Click

        Instance.TextBox2.Text = vbCrLf

        Instance.TextBox2.Text += vbCrLf + "　－転位歯形の場合－"
        Instance.TextBox2.Text += vbCrLf + "　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】転位表示タイプはかみあい諸元系表示に従います．"
        Instance.TextBox2.Text += vbCrLf + "　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】右図は転位歯形の場合の歯あたりの例です．"
        Instance.TextBox2.Text += vbCrLf + "　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】転位に従って触線が移動し，この上の歯あたりも変化します．"
        Instance.TextBox2.Text += vbCrLf + "　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□転位の歯あたりは，標準の歯あたりと同様の形態を示します．"
        Instance.TextBox2.Text += vbCrLf + "　　　"
        Instance.TextBox2.Text += vbCrLf + "　－かみあい諸元系表示－　　"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf + "　　　【□】表示はかみあい諸元に従います．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】静止座標系は歯車諸元と同じです．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】かみあい諸元の設計基準点は歯車軸の共通垂線外にあり，この点"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　を中心に表示されます．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】この設計基準点は会線上の点でかみあいを考える上での設計基準"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　点となります．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        Instance.TextBox2.Text += vbCrLf + "　　　【□】ピッチ円筒はピッチ円錐となり，ピッチ円錐や歯面等はこの設計基準"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　　点を通ります．"
        Instance.TextBox2.Text += vbCrLf + "　　　　　　"

        '図表示
        Dim Path As String = GetExeAppPath() + "/System/画像/歯あたり/転位歯形.png"

        ' The picture goes to PictureBox3, the same target as the other C-series handlers, so it
        ' replaces any tooth-contact image shown before.
        Dim img As Image = Image.FromFile(Path)

        Instance.PictureBox3.Image = img

    End Sub

    ''' <summary>
    ''' The D-series handlers write only to TextBox3 and PictureBox4, so the undercut panel and the
    ''' tooth-contact panel keep their contents independently.
    ''' </summary>
    Private Sub ButtonD1_Click(sender As Object, e As EventArgs) Handles ButtonD1.Click

        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－概要－　　"
        ' Full-width spaces pad this separator line to a fixed visual width, but it still displays
        ' as an empty line.
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ここでは主として歯車２の切り下げを扱います．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯数が小さいと切り下げが発生します．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】切り下げは歯元がえぐり取られる現象です．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】切り下げが発生する最小歯数は転位，圧力角等の影響を受けます．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】切り下げを防止するには歯数を多くとることが有効です．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】歯数を多くとることができない場合は，転位させることが有効です．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】また，圧力角，ねじれ角，条数等を大きくとることにより切り下げを小"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　さくできます．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　－注意－　　"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' The notice items in this section use a different bullet from the others, which sets them
        ' apart from the overview items above.
        Instance.TextBox3.Text += vbCrLf + "　　　【※】切り下げ解析は時間がかかります．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【※】解析の変数が範囲外の部分は計算されません．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

        '図表示
        Dim Path As String = GetExeAppPath() + "/System/画像/切り下げ/概要.png"

        ' Images for undercut topics sit in a separate subfolder from the tooth-contact images, so
        ' both the folder and the file name must exist for this call to succeed.
        Dim img As Image = Image.FromFile(Path)

        ' Each D-series handler overwrites PictureBox4, so the last button clicked decides which
        ' undercut figure is visible.
        Instance.PictureBox4.Image = img

    End Sub

    Private Sub ButtonD2_Click(sender As Object, e As EventArgs) Handles ButtonD2.Click

        ' Resetting TextBox3 here clears any text left by ButtonD1 or ButtonD3, since all three
        ' handlers share this box.
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text += vbCrLf + "　－歯面表示－　　"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】解析結果の歯面表示では，転位変化時の歯面群を表示します．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ホイール歯幅では表示のホイール歯幅を設定します．切り下げ解析"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　の場合のみ有効です．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】最小幅の場合の歯面は歯形と見なせます．"
        Instance.TextBox3.Text += vbCrLf

        '図表示
        Dim Path As String = GetExeAppPath() + "/System/画像/切り下げ/設定.png"

        ' The order is the same as the other handlers: text first, then image, so a failed load
        ' leaves the new text showing.
        Dim img As Image = Image.FromFile(Path)

        Instance.PictureBox4.Image = img

    End Sub

    Private Sub ButtonD3_Click(sender As Object, e As EventArgs) Handles ButtonD3.Click

        Instance.TextBox3.Text = vbCrLf

        ' The trailing full-width spaces after the heading have no visible effect in a
        ' left-aligned text box.
        Instance.TextBox3.Text += vbCrLf + "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】ここでは，切り下げに関する各種シミューレーションを視覚的に示し"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　ます．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　－切り下げ－"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図上は切り下げがない場合の歯形例です．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】右図下は切り下げがある場合の歯形例です．歯元がえぐり取られ"
        Instance.TextBox3.Text += vbCrLf + "　　　 　　　　ているのがわかります．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　－最小歯数－"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】切り下げは歯数が切り下げが発生しない最小歯数より少ないと発生"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　します．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】実用上は最小歯数より多少すくなくともよいとされています．"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text += vbCrLf + "　　　【□】本ソフトでは，ラックの歯末寸法として創成歯切時の実際の寸法を"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　用いて計算していますので，最小歯数は従来より少し大きな値とな"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　ります．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】あえて区別すれば，創成時とかみあい時の最小歯数は異なります．"
        Instance.TextBox3.Text += vbCrLf
        Instance.TextBox3.Text += vbCrLf + "　　　【□】なお，創成時の最小歯数を採用すれば，逃げを有効とすることがで"
        Instance.TextBox3.Text += vbCrLf + "　　　　　　　きます．"
        Instance.TextBox3.Text += vbCrLf
        '図表示
        Dim Path As String = GetExeAppPath() + "/System/画像/切り下げ/切り下げ.png"

        ' As with the other handlers, the path depends entirely on GetExeAppPath and the fixed
        ' relative segment, so moving the image folder breaks every handler in the same way.
        Dim img As Image = Image.FromFile(Path)

        ' Assigning the new Image replaces the one shown by the previous D-series click in the
        ' same picture box.
        Instance.PictureBox4.Image = img

    End Sub

End Class
