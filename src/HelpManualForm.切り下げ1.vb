' Fills the undercut pages of the help manual. Each of six button handlers does the same work: it
' resets TextBox3 through Instance, rebuilds it one line at a time with a Japanese help page, then
' loads a matching PNG from an image folder under GetExeAppPath() and shows it in PictureBox4. The
' handlers share only those two controls, and each one overwrites both, so the last click decides
' what is on screen. Text is always written before the image loads, so a failed load still leaves
' the new text in place.
Option Strict Off
Option Explicit On

Partial Public Class HelpManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the page that defines the undercut index, followed by a section on ways to prevent
    ''' undercut, with an explanatory image.
    ''' </summary>
    Private Sub ButtonD4_Click(sender As Object, e As EventArgs) Handles ButtonD4.Click
        With Instance
            ' Plain assignment here, not &=, throws away whatever page was shown before. The
            ' leading vbCrLf leaves the first line blank. Every later &= starts with vbCrLf, so
            ' each string appears on its own line.
            .TextBox3.Text = vbCrLf
            .TextBox3.Text &= vbCrLf & "　－切り下げ指標－"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】右図は切り下げ指標を説明する説明図です．"

            ' Lines made only of full-width spaces work as blank spacer lines between bullet
            ' paragraphs. Their length does not affect anything.
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】ここでは，切り下げが発生する切り下げ歯底円半径ｒfLを考えます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】切り下げ歯底円半径は，基礎円と接触点軌跡線の交点を通るＹ軸"
            .TextBox3.Text &= vbCrLf & "　　　　　　に平行な線を考えときの，これに接する円の半径です．"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】ここでは，切り下げ指標ｋsを「切り下げ歯底円半径ｒfLから歯底円半径"
            .TextBox3.Text &= vbCrLf & "　　　　　　ｒfを引いた値をモジュールｍで除した値」と新たに定義します．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】切り下げ歯底円半径ｒfLから歯底円半径ｒfを引いた値は，切り下げの"
            .TextBox3.Text &= vbCrLf & "　　　　　　大きさを表す代表値です．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】式で表せば，次のようになります．　　"
            ' Example of the formula the page states: rfL = 20.5, rf = 20 and m = 2 give ks =
            ' 0.25. That is positive, so the text that follows says undercut occurs. With rf = 21
            ' the result is −0.25, which is below zero, so no undercut.
            .TextBox3.Text &= vbCrLf & "　　　 　　　　　　ｋs = （ｒfＬ－ｒf）／ｍ"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】この定義に従えば，転位をこの値にとることにより，切り下げを零とす"
            .TextBox3.Text &= vbCrLf & "　　　　　　ることができる利点があります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】切り下げを防ぐには切り下げ指標を零以下にする必要があります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　小さいほど誤差等による切り下げの可能性が下がります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】零より大きいと切り下げが発生します．大きいほど切り下げも大きく"
            .TextBox3.Text &= vbCrLf & "　　　　　　なります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】切り下げ指標の計算値は設計の諸量設計や各種設計で示します．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

            ' The prevention section is appended to the same text, so both sections appear
            ' together in one scrolling page.
            .TextBox3.Text &= vbCrLf & "　－防止－"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】切り下げを防止するには歯数を多くとることが有効です．"
            .TextBox3.Text &= vbCrLf & "　　　【□】歯数を多くとることができない場合は，転位させることが有効です．"
            .TextBox3.Text &= vbCrLf & "　　　【□】また，圧力角は一般に２０度ですが，圧力角を大きくとれれば切り"
            .TextBox3.Text &= vbCrLf & "　　　　　　　下げを小さくするのに有効です．"
            .TextBox3.Text &= vbCrLf & "　　　【□】また，ねじれ角を大きくとれば，正面圧力角が大きくなり，切り下げを"
            .TextBox3.Text &= vbCrLf & "　　　　　　　小さくできます．"
            .TextBox3.Text &= vbCrLf & "　　　【□】また，多条ねじとすれば，ねじれ角が大きく，従って正面圧力角が大"
            .TextBox3.Text &= vbCrLf & "　　　　　　　きくなり，切り下げを小さくできます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

            Dim fname4 As String
            Dim img4 As Image
            ' The path is built by joining strings with forward slashes, which Windows file APIs
            ' accept. The Japanese folder and file names must match the files on disk exactly.
            fname4 = GetExeAppPath() & "/System/画像/切り下げ/切り下げ２.png"
            ' Image.FromFile throws if the file is missing or is not a valid image. Nothing
            ' catches the exception here, so the handler stops after the text has been replaced,
            ' and PictureBox4 keeps its old picture. The file stays locked for as long as the
            ' loaded Image is alive.
            img4 = Image.FromFile(fname4)
            ' Assigning the Image property replaces the picture at once. The same PictureBox4 is
            ' reused by every handler in this class.
            .PictureBox4.Image = img4

        End With
    End Sub


    ''' <summary>
    ''' Shows the characteristic chart page. It explains the chart's axes (shift coefficient, tooth
    ''' count, undercut index) and what each of its four panels plots.
    ''' </summary>
    Private Sub ButtonD5_Click(sender As Object, e As EventArgs) Handles ButtonD5.Click
        With Instance
            .TextBox3.Text = vbCrLf

            .TextBox3.Text &= vbCrLf & "　－特性図－　　"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】右図は切り下げの特性図です．"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】座標　　：図中の座標は転位係数をＸ軸，歯数をＹ軸，切り下げ指標"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　をＺ軸とする座標です．"
            ' These spacer lines are shorter than the ones in the previous handler. They still
            ' show as visually blank lines.
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】図は転位係数と歯数を変数とする切り下げ指標を表します．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】図左上は転位係数と歯数の変数領域上の切り下げ発生の等高線"
            .TextBox3.Text &= vbCrLf & "　　　　　　　（丸印の連結線）を表します．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】等高線の左側が切り下げ発生領域，右側が切り下げが発生しない"
            .TextBox3.Text &= vbCrLf & "　　　　　　　領域となります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            ' The text describes each panel's trend: the undercut index falls as the shift
            ' coefficient or the tooth count grows.
            .TextBox3.Text &= vbCrLf & "　　　【□】図左下は転位係数を変数（横軸）とする切り下げ指標（縱軸）を表し"
            .TextBox3.Text &= vbCrLf & "　　　　　　　ます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】切り下げ指標は転位係数が大きくなるにつれて小さくなります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】図右下は歯数を変数（横軸）とする切り下げ指標（縱軸）を表します．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】切り下げ指標は歯数が大きくなるにつれて小さくなります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】図右上は斜視図で転位係数と歯数を変数とする切り下げ指標の全"
            .TextBox3.Text &= vbCrLf & "　　　　　　　体の特性を表します．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"

            Dim fname4 As String
            Dim img4 As Image
            ' The file name here selects the characteristic chart image. Renaming it on disk would
            ' make FromFile throw.
            fname4 = GetExeAppPath() & "/System/画像/切り下げ/特性図.png"
            img4 = Image.FromFile(fname4)
            .PictureBox4.Image = img4

        End With
    End Sub

    ''' <summary>
    ''' Shows the shape diagram page. It adds sections explaining that the shift display type and
    ''' the layout follow the machining specifications.
    ''' </summary>
    Private Sub ButtonD6_Click(sender As Object, e As EventArgs) Handles ButtonD6.Click
        With Instance
            .TextBox3.Text = vbCrLf

            .TextBox3.Text &= vbCrLf & "　－形状図－　　"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】右図は切り下げの形状図です．"
            .TextBox3.Text &= vbCrLf
            ' This bullet uses a star marker instead of the box used elsewhere. It is the only
            ' such line in this class, and it sets the note about varying the shift apart from the
            ' rest.
            .TextBox3.Text &= vbCrLf & "　　　【★】基本諸元の歯数で転位を変化させた時の歯面群を表示します．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】これらの形状図により，切り下げ形状，切り下げと転位係数の"
            .TextBox3.Text &= vbCrLf & "　　　　　　　関係等々が視覚的に把握できます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】また，強度，尖り等の判断材料を与えます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　－転位表示タイプ－　　"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】転位表示タイプは加工諸元系表示に従います．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　－加工諸元系表示－　　"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】表示は加工諸元に従います．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】加工諸元は歯車諸元と異なり軸間距離が標準歯車と同じです．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】加工諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
            .TextBox3.Text &= vbCrLf & "　　　　　　　心に表示されます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            ' The load step repeats the one in the other handlers. Only the file name differs, so
            ' any change to the folder layout must be made in all six places.
            Dim fname4 As String
            Dim img4 As Image
            fname4 = GetExeAppPath() & "/System/画像/切り下げ/形状図.png"
            img4 = Image.FromFile(fname4)
            .PictureBox4.Image = img4

        End With
    End Sub


    ''' <summary>
    ''' Shows the page on how undercut arises when the rack tip cuts into the involute. It covers
    ''' the case where the index is above zero.
    ''' </summary>
    Private Sub ButtonD7_Click(sender As Object, e As EventArgs) Handles ButtonD7.Click
        With Instance
            .TextBox3.Text = vbCrLf

            .TextBox3.Text &= vbCrLf & "　－切り下げ発生原理－　　"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】右図は切り下げの発生原理を説明する説明図です．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            ' This page restates, from the rack's side, the sign rule given on the index page: a
            ' positive value of rfL − rf means undercut.
            .TextBox3.Text &= vbCrLf & "　　　【□】図は切り下げ指標が零より大きい場合，従って，歯底円半径が切り"
            .TextBox3.Text &= vbCrLf & "　　　　　　下げ歯底円半径より小さい場合です．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】また，接触点が基礎円と接触点軌跡線（歯車と創成ラックの接触点"
            .TextBox3.Text &= vbCrLf & "　　　　　　軌跡線）の交点Ｑ0より上側にある場合です．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】また，インボリュート歯形とラックがかみあいながら回転と並進運"
            .TextBox3.Text &= vbCrLf & "　　　　　　動をしているときの軌跡を示しています．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】接触点では，仮想インボリュート歯形（破線）とラックが理論的に接"
            .TextBox3.Text &= vbCrLf & "　　　　　　触し，ラックの歯先部はインボリュート歯形（実線）に食い込んでいま"
            .TextBox3.Text &= vbCrLf & "　　　　　　す．これが切り下げの原因です．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】ラックの軌跡を歯車の静止座標で表したのが，切り下げ領域に示し"
            .TextBox3.Text &= vbCrLf & "　　　　　　た歯形群です．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】ラックの先端の軌跡が切り下げの形状となります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】切り下げ歯底円半径ｒfLから歯底円半径ｒfを引いた値は，切り下げ"
            .TextBox3.Text &= vbCrLf & "　　　　　　の大きさを表す代表値です．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            .TextBox3.Text &= vbCrLf & "　　　【□】すなわち，この代表値が正の時に切り下げが発生し，代表値が大"
            .TextBox3.Text &= vbCrLf & "　　　　　　きいほど切り下げが大きくなります．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

            Dim fname4 As String
            Dim img4 As Image
            ' The image shows the generation principle described in the text above. Text and image
            ' are always paired by handler.
            fname4 = GetExeAppPath() & "/System/画像/切り下げ/切り下げ発生原理.png"
            img4 = Image.FromFile(fname4)
            .PictureBox4.Image = img4
        End With
    End Sub


    ''' <summary>
    ''' Shows the short page on how positive shift raises the root radius and so lowers the undercut
    ''' index.
    ''' </summary>
    Private Sub ButtonD8_Click(sender As Object, e As EventArgs) Handles ButtonD8.Click
        With Instance
            .TextBox3.Text = vbCrLf

            .TextBox3.Text &= vbCrLf & "　－転位と切り下げ－　　"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】右図に示すように，切り下げを防止するには転位が有効です．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
            ' By the index formula, a larger rf lowers (rfL − rf)/m. For example, at m = 2,
            ' raising rf by 0.5 lowers ks by 0.25.
            .TextBox3.Text &= vbCrLf & "　　　【□】正転位させることにより歯底円半径が大きくなり，切り下げ指標が"
            .TextBox3.Text &= vbCrLf & "　　　　　　小さくなりますので切り下げを小さくすることができます．"
            .TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

            Dim fname4 As String
            Dim img4 As Image
            fname4 = GetExeAppPath() & "/System/画像/切り下げ/転位と切り下げ.png"
            img4 = Image.FromFile(fname4)
            .PictureBox4.Image = img4

        End With
    End Sub


    ''' <summary>
    ''' Shows the page on tooth count. Undercut occurs below a minimum tooth count, and more teeth
    ''' reduce it.
    ''' </summary>
    Private Sub ButtonD9_Click(sender As Object, e As EventArgs) Handles ButtonD9.Click
        With Instance
            .TextBox3.Text = vbCrLf

            .TextBox3.Text &= vbCrLf & "　－歯数と切り下げ－　　"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】切り下げは，歯数が切り下げが発生する最小歯数より小さいと発"
            .TextBox3.Text &= vbCrLf & "　　　　　　　生します．"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】従って，歯数を最小歯数以上とすれば切り下げを防止できます．"
            .TextBox3.Text &= vbCrLf
            .TextBox3.Text &= vbCrLf & "　　　【□】また，歯数を多くすると切り下げを小さくできると言えます．"
            .TextBox3.Text &= vbCrLf
            ' The text explains the trend through module and root radius, which ties this page to
            ' the same index formula.
            .TextBox3.Text &= vbCrLf & "　　　【□】これは，右図に示すように，歯数が多くなるとモジュールが小さくな"
            .TextBox3.Text &= vbCrLf & "　　　　　　　り，歯底円半径が大きくなる為です．"
            .TextBox3.Text &= vbCrLf

            Dim fname4 As String
            Dim img4 As Image
            fname4 = GetExeAppPath() & "/System/画像/切り下げ/歯数と切り下げ.png"
            img4 = Image.FromFile(fname4)
            ' This is the last handler. Like the others it leaves PictureBox4 showing its own
            ' image until another button is clicked.
            .PictureBox4.Image = img4

        End With
    End Sub

End Class
