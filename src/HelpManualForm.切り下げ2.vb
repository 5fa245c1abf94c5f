' Fills a shared help pane with Japanese explanatory text on gear undercut and shows a matching
' diagram, one topic per button: pressure angle, helix angle, worm thread count, and how to read
' the undercut figure. Each handler follows the same sequence: reset TextBox3, append its lines in
' order, then load a PNG from a folder under the path returned by GetExeAppPath and assign it to
' PictureBox4. Both controls are reached through Instance rather than Me, so whichever form
' Instance refers to is the one updated. Because every handler overwrites the same two controls,
' the last button clicked decides what the pane shows.
Partial Public Class HelpManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 圧力角
    ''' </summary>
    Private Sub ButtonD10_Click(sender As Object, e As EventArgs) Handles ButtonD10.Click

        ' Assigning with = instead of &= discards the previous topic's text; this leading CRLF and
        ' the one added before the heading leave blank lines above it.
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－圧力角と切り下げ－　　"
        Instance.TextBox3.Text &= vbCrLf

        'テキストボックス 3 
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】最小歯数は圧力角も影響します．"
        ' Four groups of full-width spaces (10+10+10+8, 38 in all) make a line that shows no
        ' visible characters, spacing out the bullet points.
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"
        ' The sentence continues on the next line with deeper indentation, so the line breaks
        ' within a paragraph come from these explicit CRLFs.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図に示すように，圧力角を大きくすることにより切り下げを小さ"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　くすることができます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】これは，圧力角を大きくすることにより，切り下げ歯底円半径が小"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　さくなる為です．"
        Instance.TextBox3.Text &= vbCrLf

        Dim path_shita As String
        ' The path is built by plain concatenation with forward slashes, which Image.FromFile
        ' accepts on Windows. If the PNG is missing, FromFile throws FileNotFoundException after
        ' TextBox3 already holds the new text, so PictureBox4 keeps the previous topic's image.
        path_shita = GetExeAppPath() & "/System/画像/切り下げ/圧力角と切り下げ.png"
        Dim image_control2 As System.Drawing.Image
        image_control2 = System.Drawing.Image.FromFile(path_shita)
        ' An Image from Image.FromFile keeps its source file open for as long as the Image object
        ' lives.
        Instance.PictureBox4.Image = image_control2

    End Sub

    ''' <summary>
    ''' ねじれ角
    ''' </summary>
    Private Sub ButtonD11_Click(sender As Object, e As EventArgs) Handles ButtonD11.Click

        Instance.TextBox3.Text = vbCrLf

        ' The same reset-then-append pattern as the pressure-angle handler, with a second heading
        ' further down that moves from helical gears to the worm case.
        Instance.TextBox3.Text &= vbCrLf & "　－ねじれ角と切り下げ－　　"
        Instance.TextBox3.Text &= vbCrLf

        'テキストボックス 3 
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】最小歯数はねじれ角も影響します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図に示すように，ねじれ角を大きくとれば，正面圧力角が大きくなり"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　ます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】従って，ねじれ角を大きくとれば，切り下げを小さくできます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－ウォームの場合－　　"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ウォームの場合，ねじれ角が極めて大きく切り下げ歯底円半径が極め"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　て小さくなります．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】従って，ウォームの場合，歯数が１でも一般に切り下げが発生すること"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　はありません．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"


        Dim path_shita As String
        ' Only the file name differs from the other handlers, so renaming an image on disk means
        ' changing this literal as well.
        path_shita = GetExeAppPath() & "/System/画像/切り下げ/ねじれ角と切り下げ.png"
        Dim image_control2 As System.Drawing.Image
        image_control2 = System.Drawing.Image.FromFile(path_shita)
        Instance.PictureBox4.Image = image_control2

    End Sub

    ''' <summary>
    ''' 条数
    ''' </summary>
    Private Sub ButtonD12_Click(sender As Object, e As EventArgs) Handles ButtonD12.Click

        ' The text here ties thread count to helix angle and transverse pressure angle, then to
        ' the wheel's undercut.
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－条数と切り下げ－　　"
        Instance.TextBox3.Text &= vbCrLf

        'テキストボックス 3 
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】最小歯数は条数も影響します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】右図に示すように，条数を大きくとれば，ねじれ角従って正面圧力角が"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　大きくなります．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】従って，ウォームの条数を大きくとれば，ホイールの切り下げを小さくで"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　きます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　"

        Dim path_shita As String
        ' The file name must match the image on disk exactly, including its Japanese characters.
        path_shita = GetExeAppPath() & "/System/画像/切り下げ/条数と切り下げ.png"
        Dim image_control2 As System.Drawing.Image
        image_control2 = System.Drawing.Image.FromFile(path_shita)
        Instance.PictureBox4.Image = image_control2

    End Sub

    ''' <summary>
    ''' 図の説明
    ''' </summary>
    Private Sub ButtonD13_Click(sender As Object, e As EventArgs) Handles ButtonD13.Click

        ' Unlike the other three handlers, this one separates paragraphs with bare CRLF lines
        ' instead of full-width space lines, and explains the left and right figures for gear 1
        ' and gear 2 against the rack outline.
        Instance.TextBox3.Text = vbCrLf

        Instance.TextBox3.Text &= vbCrLf & "　－図の説明－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図左はラックの外形と歯車１の歯面基準の合成図（解析図，平面"
        Instance.TextBox3.Text &= vbCrLf & "　　　 　　　　図）を示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図右はラックの外形と歯車２の歯面基準の合成図（解析図Ｂ，平"
        Instance.TextBox3.Text &= vbCrLf & "　　　 　　　　面図）を示します．"
        Instance.TextBox3.Text &= vbCrLf & "　　　 　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－歯面基準と切り下げ－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】基準ラックの外側は歯底円に接します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】平面図で，基礎円筒と基礎平面の交点が基準ラックの外側（歯底円"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　の内側）にあれば切り下げが発生しません．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ウォームの場合，基礎円筒と基礎平面の交点が基準ラックの外側遠"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　方にあり，一般に切り下げが発生することはありません．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】ホイールの場合，基礎円筒と基礎平面の交点が基準ラックの内側"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　にくることもあり，注意が必要です．"
        Instance.TextBox3.Text &= vbCrLf & "　　　"
        Instance.TextBox3.Text &= vbCrLf & "　－転位歯車の場合－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】上記は誤差無し標準歯車の場合ですが，誤差無し転位歯車の場合"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　も同様に扱えます．"
        Instance.TextBox3.Text &= vbCrLf & "　　　"

        Dim path_shita As String
        ' Loads the example figure that the text above describes as its left and right diagrams.
        path_shita = GetExeAppPath() & "/System/画像/切り下げ/切り下げ例.png"
        Dim image_control2 As System.Drawing.Image
        image_control2 = System.Drawing.Image.FromFile(path_shita)
        Instance.PictureBox4.Image = image_control2

    End Sub

End Class
