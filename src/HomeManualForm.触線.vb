' Help pages on contact lines: the click handlers for ButtonE6 through ButtonE10 each rebuild the
' explanatory text in TextBox4 and then show a matching diagram in PictureBox5, both reached
' through Instance rather than Me. The handlers keep no state of their own, so whichever button
' was clicked last decides what both controls show. In every handler the text is written first and
' the image is loaded second. Each image path is the result of GetExeAppPath joined to a fixed
' relative path under System/画像/触線.
Imports System.Math

Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

#Region "触線の軌跡面"

    ''' <summary>
    ''' Shows the detailed page on the surface traced by a pair of contact lines as they rotate.
    ''' </summary>
    Private Sub ButtonE6_Click(sender As Object, e As EventArgs) Handles ButtonE6.Click

        ' The plain "=" throws away whatever the previous page left, and the "&=" lines after it
        ' append. The first vbCrLf here plus the one before the heading leave two line breaks
        ' above the title.
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－触線の軌跡面（詳細）－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図に触線の軌跡面の詳細図を示します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        ' Sentences are wrapped by hand across several appends, and each continuation line is
        ' indented with full-width spaces to sit under the bullet text.
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】一対の触線が会線上の点で接し，回転と共に移動する様子がわか"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　ります．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】下側の図ではラックと平歯車のかみ合いに似た状況が見られます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"

        ' The file name must match on disk exactly, including the two consecutive spaces after the
        ' first 触線.
        Dim appfile As String = GetExeAppPath() & "/System/画像/触線/触線  触線の軌跡面Ｗ.png"
        ' If the file is missing or is not a readable image, FromFile throws. The handler then
        ' stops with the new text already shown but the previous picture still in place.
        Dim im37 As System.Drawing.Image = System.Drawing.Bitmap.FromFile(appfile)                      '画像ファイルを読み込む
        Instance.PictureBox5.Image = im37                                                                  '画像の設定
    End Sub

#End Region

#Region "かみあい触線"

    ''' <summary>
    ''' Shows the right-hand helix page, which pairs the left and right tooth flanks with their
    ''' contact lines.
    ''' </summary>
    Private Sub ButtonE7_Click(sender As Object, e As EventArgs) Handles ButtonE7.Click

        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－右ねじれと触線－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　 【□】右図に，右ねじれ歯面の触線を示します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　 【□】この図により，右ねじれの場合の左右歯面と触線等の関係がわか"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　ります．"
        Instance.TextBox4.Text &= vbCrLf

        Dim appfile As String = GetExeAppPath() & "/System/画像/触線/触線例（右ねじれ歯面）.png"
        Dim im37 As System.Drawing.Image = System.Drawing.Bitmap.FromFile(appfile)                      '画像ファイルを読み込む
        Instance.PictureBox5.Image = im37                                                                  '画像の設定
    End Sub

    ''' <summary>
    ''' Same layout as the right-hand page, with only the heading, the sentence and the image
    ''' switched to the left-hand helix.
    ''' </summary>
    Private Sub ButtonE8_Click(sender As Object, e As EventArgs) Handles ButtonE8.Click

        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－左ねじれと触線－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　 【□】右図に，左ねじれ歯面の触線を示します．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　 【□】この図により，左ねじれの場合の左右歯面と触線等の関係がわか"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　ります．"
        Instance.TextBox4.Text &= vbCrLf

        Dim appfile As String = GetExeAppPath() & "/System/画像/触線/触線例（左ねじれ歯面）.png"
        Dim im37 As System.Drawing.Image = System.Drawing.Bitmap.FromFile(appfile)                      '画像ファイルを読み込む
        Instance.PictureBox5.Image = im37                                                                  '画像の設定
    End Sub

    ''' <summary>
    ''' This is the longest page. It has two sections, one on profile-shifted teeth and one on how
    ''' the meshing-specification display is centred on its design reference point.
    ''' </summary>
    Private Sub ButtonE9_Click(sender As Object, e As EventArgs) Handles ButtonE9.Click

        Instance.TextBox4.Text = vbCrLf

        ' This page opens with an extra spacer line that the other pages lack, so its heading sits
        ' one line lower.
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　－転位歯形の場合－"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】転位表示タイプはかみあい諸元系表示に従います．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図は転位歯形の場合の触線の例です．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】同一ねじれで左右の触線は，歯車軸の共通垂線に対し回転対"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　称となります．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ねじれと歯面の左右が逆な触線は，歯車１軸と歯車軸の共通"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　垂線を通る平面に対し左右対称となります．"
        Instance.TextBox4.Text &= vbCrLf & "　　　"
        Instance.TextBox4.Text &= vbCrLf & "　－かみあい諸元系表示－　　"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】表示はかみあい諸元に従います．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】静止座標系は歯車諸元と同じです．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】かみあい諸元の設計基準点は歯車軸の共通垂線外にあり，この点"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　を中心に表示されます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】この設計基準点は会線上の点でかみあいを考える上での設計基準"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　点となります．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】ピッチ円筒はピッチ円錐となり，ピッチ円錐や歯面等はこの設計基準"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　点を通ります．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Dim appfile As String = GetExeAppPath() & "/System/画像/触線/転位歯形.png"
        Dim im37 As System.Drawing.Image = System.Drawing.Bitmap.FromFile(appfile)                      '画像ファイルを読み込む
        Instance.PictureBox5.Image = im37                                                                  '画像の設定

    End Sub

#End Region

#Region "触線と歯面の同時"

    ''' <summary>
    ''' Shows an example in which tooth-surface analysis is overlaid on contact-line analysis for a
    ''' standard gear.
    ''' </summary>
    Private Sub ButtonE10_Click(sender As Object, e As EventArgs) Handles ButtonE10.Click

        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－触線と歯面－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図は，触線解析の後に歯面解析を重ね合わせた場合の例です．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯車は標準歯車の場合です．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】右図より，触線と歯面の関係が把握できます．"
        Instance.TextBox4.Text &= vbCrLf & "　　　　　　"

        Dim appfile As String = GetExeAppPath() & "/System/画像/触線/同時解析.png"
        Dim im37 As System.Drawing.Image = System.Drawing.Bitmap.FromFile(appfile)                              '画像ファイルを読み込む
        Instance.PictureBox5.Image = im37

    End Sub

#End Region

End Class
