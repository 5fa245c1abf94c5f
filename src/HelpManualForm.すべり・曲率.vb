' Help-page click handlers for the speed and curvature sections of the manual form. Each button
' rebuilds one help topic's Japanese text in a text box and then loads a matching illustration
' into a picture box. Handlers in the speed region write to TextBox77 and PictureBox1 and read
' images from the 速度 folder, while the curvature handlers write to TextBox1 and PictureBox2 and
' read from the 曲率 folder. All controls are reached through Instance, so the text lands on the
' object Instance refers to, not necessarily on Me. The handlers share no state beyond those
' controls, and they can be clicked in any order because each one replaces the previous topic.
Partial Public Class HelpManualForm
    Inherits Form

#Region "速度"

    ''' <summary>
    ''' Selection help for the speed view: choosing one speed, the simultaneous-analysis
    ''' line-of-action checkbox, choosing a location, the display scale factor and the display
    ''' count. Every handler in this file follows the same sequence: assign Text once, append the
    ''' lines with &amp;=, then load the image.
    ''' </summary>
    Private Sub ButtonA2_Click(sender As Object, e As EventArgs) Handles ButtonA2.Click
        ' Plain assignment instead of &= throws away whatever topic was shown before. If this line
        ' appended, clicking two buttons would stack both topics in the box.
        Instance.TextBox77.Text = vbCrLf
        ' Each appended piece begins with vbCrLf, so a line is ended by the next append rather
        ' than by itself. With the vbCrLf from the assignment above, Text becomes vbCrLf & vbCrLf
        ' & heading, which puts the heading on the third line below two blank lines.
        Instance.TextBox77.Text &= vbCrLf & "　－速度選択－"
        ' A bare vbCrLf append ends the previous line without adding text, which leaves one empty
        ' line between paragraphs.
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】表示したい速度を１つ選択します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　（同時解析）"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】会線を表示したい場合はチェックを入れてください．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】選択場所の会線を選択した場合に有効です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－場所選択－"
        Instance.TextBox77.Text &= vbCrLf
        ' A long sentence is split by hand across two appends. The second piece is indented with
        ' full-width spaces so it lines up under the text that follows the 【□】 marker.
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】表示したい場所を１つ選択します．設計基準点の場合，設計基準点での"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　速度を表示します．会線の場合は，会線上の速度を表示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－表示倍率係数設定－"
        ' A line that holds only full-width spaces looks the same as a bare vbCrLf append: an
        ' empty line.
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】表示倍率係数により速度表示の拡大，縮小が可能です．図の倍率で"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　はありません．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　－表示数設定－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】会線上に表示する数です．Ｎ入力の場合はＮ+1が表示数になります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        ' The path is whatever GetExeAppPath returns with a fixed subpath appended using forward
        ' slashes. Nothing inserts a separator, so the subpath's leading slash supplies it.
        Dim filename As String = GetExeAppPath() + "/System/画像/速度/各種選択.png"
        ' Image.FromFile throws if the file is missing or cannot be read as an image, and nothing
        ' here catches that. Because the text is written first, the new help text stays in place
        ' even when the image fails to load.
        Dim img As Image = Image.FromFile(filename)
        ' Assigning Image replaces the picture, so the box shows only the file loaded by the most
        ' recent click.
        Instance.PictureBox1.Image = img
    End Sub

    ''' <summary>
    ''' Introductory speed topic. It explains what the analysis visualizes, the gear 1, gear 2 and
    ''' relative speeds at the design reference point, and how relative speed relates to meshing and
    ''' to sliding. Its illustration is 速度.png.
    ''' </summary>
    Private Sub ButtonA3_Click(sender As Object, e As EventArgs) Handles ButtonA3.Click
        Instance.TextBox77.Text = vbCrLf
        ' The trailing full-width spaces after the heading add no visible characters.
        Instance.TextBox77.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ここでは，かみあいやすべり等に関係する歯車の速度について可視"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　化して示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】速度は，設計基準点および設計基準点を通る会線上の速度を示しま"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　す．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－速度－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に設計基準点での速度の説明図を示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】歯車１速度は歯車１の回転速度，歯車２速度は歯車２の回転速度です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】相対速度は歯車１に対する歯車２の相対的な速度です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】会線上の各点でもこれに準じます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－かみあい－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】相対速度はかみあいに関係し，歯面は相対速度に接するように設定され"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　ます．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－すべり－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】相対速度は摩耗に関係し，相対速度方向はすべり方向となります．"
        Instance.TextBox77.Text &= vbCrLf
        Dim filename As String = GetExeAppPath() + "/System/画像/速度/速度.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox1.Image = img
    End Sub

    ''' <summary>
    ''' Topic for speed 1 along the line of action, that is, gear 1's rotation about its own axis.
    ''' It notes that magnitudes depend on how the angular velocity is given, while the ratios and
    ''' directions of the three speeds do not.
    ''' </summary>
    Private Sub ButtonA4_Click(sender As Object, e As EventArgs) Handles ButtonA4.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－速度１－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に会線上での速度１を示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】速度１は歯車１の速度で歯車１軸のまわりの回転速度です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】直線の方向は速度方向，長さは速度の大きさを示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】速度１の大きさは角速度の与え方で変化しますので相対的なものです．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】但し，速度１，２，相対速度の比および方向は角速度の与え方に関係な"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　く一定です．"
        Instance.TextBox77.Text &= vbCrLf
        Dim filename As String = GetExeAppPath() + "/System/画像/速度/速度１.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox1.Image = img
    End Sub

    ''' <summary>
    ''' Shows speed 1 on the left and right tooth flanks for left-hand and right-hand twist. The
    ''' text is short, but the clear, append and load order is unchanged.
    ''' </summary>
    Private Sub ButtonA5_Click(sender As Object, e As EventArgs) Handles ButtonA5.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－ねじれと速度１－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での速度"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　１を示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】図は左右のねじれで歯車１を同方向，歯車２を反対方向に回転させた"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　場合です．"
        Instance.TextBox77.Text &= vbCrLf
        Dim filename As String = GetExeAppPath() + "/System/画像/速度/ねじれと速度１.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox1.Image = img
    End Sub

    ''' <summary>
    ''' Counterpart of the speed 1 topic for gear 2. Apart from the speed number, its lines match
    ''' those of ButtonA4_Click except for the angular-velocity remarks, which only the speed 1
    ''' topic carries.
    ''' </summary>
    Private Sub ButtonA6_Click(sender As Object, e As EventArgs) Handles ButtonA6.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－速度２－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に会線上での速度２を示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】速度２は歯車２の速度で歯車２軸のまわりの回転速度です．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】直線の方向は速度方向，長さは速度の大きさを示します．"
        Instance.TextBox77.Text &= vbCrLf
        Dim filename As String = GetExeAppPath() + "/System/画像/速度/速度２.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox1.Image = img
    End Sub

    ''' <summary>
    ''' Twist and speed 2 topic, parallel to ButtonA5_Click. It leaves out that handler's note about
    ''' the rotation directions used in the figure.
    ''' </summary>
    Private Sub ButtonA7_Click(sender As Object, e As EventArgs) Handles ButtonA7.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－ねじれと速度２－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での速度"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　２を示します．"
        Instance.TextBox77.Text &= vbCrLf
        Dim filename As String = GetExeAppPath() + "/System/画像/速度/ねじれと速度２.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox1.Image = img
    End Sub

    ''' <summary>
    ''' Relative speed topic. It describes the speed of gear 2 relative to gear 1 as a screw motion
    ''' about the instantaneous axis and shows 相対速度.png.
    ''' </summary>
    Private Sub ButtonA8_Click(sender As Object, e As EventArgs) Handles ButtonA8.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－相対速度－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に会線上の相対速度を示します．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】相対速度は歯車１に対する歯車２の相対速度で瞬間軸のまわり"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　のねじ運動になります．"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】直線の方向は相対速度方向，長さは相対速度の大きさを示します．"
        Instance.TextBox77.Text &= vbCrLf
        Dim filename As String = GetExeAppPath() + "/System/画像/速度/相対速度.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox1.Image = img
    End Sub

    ''' <summary>
    ''' Twist and relative speed topic. It completes the speed 1, speed 2 and relative-speed trio of
    ''' twist pages, each loading its own ねじれと… image.
    ''' </summary>
    Private Sub ButtonA9_Click(sender As Object, e As EventArgs) Handles ButtonA9.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－ねじれと相対速度－"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の会線上での相対"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　速度を示します．"
        Instance.TextBox77.Text &= vbCrLf
        Dim filename As String = GetExeAppPath() + "/System/画像/速度/ねじれと相対速度.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox1.Image = img
    End Sub

    ''' <summary>
    ''' Longest speed topic. It covers profile-shifted tooth forms and the meshing-specification
    ''' display, and shows 転位歯形.png. Blank lines here alternate between bare vbCrLf appends and
    ''' appends of full-width spaces, which display alike.
    ''' </summary>
    Private Sub ButtonA10_Click(sender As Object, e As EventArgs) Handles ButtonA10.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　－転位歯形の場合－"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】転位表示タイプはかみあい諸元系表示に従います．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】右図は転位歯形の場合の相対速度の例です．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】転位に従って会線が移動し，この上の速度も変化します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】転位の速度は，標準の速度と同様の形態を示します．"
        Instance.TextBox77.Text &= vbCrLf & "　　　"
        ' A second heading inside the same topic; it is appended to the same Text rather than
        ' starting a new box, so both sections scroll together.
        Instance.TextBox77.Text &= vbCrLf & "　－かみあい諸元系表示－　　"
        Instance.TextBox77.Text &= vbCrLf
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】表示はかみあい諸元に従います．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】静止座標系は歯車諸元と同じです．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】かみあい諸元の設計基準点は歯車軸の共通垂線外にあり，この点"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　を中心に表示されます．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】この設計基準点は会線上の点でかみあいを考える上での設計基準"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　点となります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox77.Text &= vbCrLf & "　　　【□】ピッチ円筒はピッチ円錐となり，ピッチ円錐や歯面等はこの設計基準"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　　点を通ります．"
        Instance.TextBox77.Text &= vbCrLf & "　　　　　　"
        Dim filename As String = GetExeAppPath() + "/System/画像/速度/転位歯形.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox1.Image = img
    End Sub

#End Region

#Region "曲率"
    ''' <summary>
    ''' First curvature handler. From here on text goes to TextBox1 and images to PictureBox2, so
    ''' the speed topic held in TextBox77 and PictureBox1 is left unchanged when a curvature button
    ''' is clicked. This overview topic covers relative curvature and wear, rotational symmetry in
    ''' the all-direction display, and directions 180 degrees apart.
    ''' </summary>
    Private Sub ButtonB1_Click(sender As Object, e As EventArgs) Handles ButtonB1.Click
        ' Same clearing assignment as in the speed handlers, but on TextBox1, so the two regions
        ' never overwrite each other's text.
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－概要－"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】相対曲率は摩耗と関係します．大きいほど摩耗しやすいと言えます．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】なお，180度差の２つの方向の曲率は実質的には同じです．"
        Instance.TextBox1.Text &= vbCrLf
        ' Curvature images come from the 曲率 folder. Names such as 各種選択.png appear in both folders,
        ' so only the folder part of the path stops these handlers from loading a speed image.
        Dim filename As String = GetExeAppPath() + "/System/画像/曲率/概要.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox2.Image = img
    End Sub

    ''' <summary>
    ''' Selection help for the curvature view. It mirrors ButtonA2_Click for the speed, location,
    ''' scale and count settings, and adds the direction selection and division factor that only the
    ''' curvature view has.
    ''' </summary>
    Private Sub ButtonB2_Click(sender As Object, e As EventArgs) Handles ButtonB2.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－曲率選択－"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】表示したい曲率を１つ選択します．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　（同時解析）"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】会線を表示したい場合はチェックを入れてください．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】選択場所の会線を選択した場合に有効です．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－場所選択－"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】表示したい場所を１つ選択します．設計基準点の場合，設計基準点で"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　の曲率を表示します．会線の場合は，会線上の曲率を表示します．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－表示倍率設定－"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】表示倍率により曲率表示の拡大，縮小が可能です．図の倍率ではあ"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　りません．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－表示数設定－"
        Instance.TextBox1.Text &= vbCrLf
        ' The display-count setting is described as common with the sliding view, which is why the
        ' next line repeats the count wording from ButtonA2_Click.
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】すべりの場合と共通です．"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】会線上に表示する数です．Ｎ入力の場合はＮ+1が表示数になります．"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox1.Text &= vbCrLf & "　－方向選択－"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】方向選択によりその方向または全方向の曲率表示が可能です．"
        Instance.TextBox1.Text &= vbCrLf & "　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】分割係数は大きいほど分割が多くなります．"
        Instance.TextBox1.Text &= vbCrLf & "　　　"
        ' Uses the same file name as ButtonA2_Click but in the curvature folder, and loads it into
        ' PictureBox2, not PictureBox1.
        Dim filename As String = GetExeAppPath() + "/System/画像/曲率/各種選択.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox2.Image = img
    End Sub

    ''' <summary>
    ''' Introductory curvature topic. It covers the normal plane through the flank tangent and
    ''' normal, curvature as the reciprocal of the radius of curvature, relative curvature, the sign
    ''' convention, and the term curvature direction.
    ''' </summary>
    Private Sub ButtonB3_Click(sender As Object, e As EventArgs) Handles ButtonB3.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】ここでは，歯面の形状や幾何学的接触状況を示す値である曲率を可視"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　化して示します．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】曲率は，設計基準点および設計基準点を通る会線上での曲率を示し"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　ます．"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－曲率－"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】右図に，設計基準点での曲率の説明図を示します．"
        Instance.TextBox1.Text &= vbCrLf & "　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】歯面接線と歯面法線を含む法平面を考えます．"
        Instance.TextBox1.Text &= vbCrLf & "　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】次に，法平面上の歯形，曲率半径，曲率を考えます．曲率は曲率半径"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　の逆数です．"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】相対曲率は歯車１に対する歯車２の相対的な曲率です．"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　"
        ' The sign rule spans three appended pieces; editing one piece alone can break the
        ' sentence, because the line breaks sit inside it.
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】曲率の符号は，ここでは歯面１の実質側から外側に向かって凸の曲面"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　を正とします．図では，歯面１の曲率が正，歯面２の曲率，相対曲率が"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　負となります．"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】ここで，曲率は歯面接線の方向により異なります．ここでは，この歯面接"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　線の方向を曲率方向と呼びます．"
        Instance.TextBox1.Text &= vbCrLf & "　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】会線上の各点でもこれに準じます．"
        Instance.TextBox1.Text &= vbCrLf & "　　　"
        ' Loaded last, after all of the text above has been written, like every other handler
        ' here.
        Dim filename As String = GetExeAppPath() + "/System/画像/曲率/曲率.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox2.Image = img
    End Sub

    ''' <summary>
    ''' Curvature direction topic. It shows directions at the design reference point for each twist
    ''' and flank, measured as a rotation angle from the flank generatrix.
    ''' </summary>
    Private Sub ButtonB4_Click(sender As Object, e As EventArgs) Handles ButtonB4.Click
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－曲率方向－"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】右図に，左右のねじれと各ねじれごとの左右の歯面の設計基準点での"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　曲率方向を示します．"
        Instance.TextBox1.Text &= vbCrLf & "　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】曲率方向は，歯面母線方向を基準とし，基準線から回転矢印方向を正"
        Instance.TextBox1.Text &= vbCrLf & "　　　　　　とする回転角で表します．"
        Instance.TextBox1.Text &= vbCrLf & "　　　"
        Instance.TextBox1.Text &= vbCrLf & "　　　【□】会線上の各点でもこれに準じます．"
        Instance.TextBox1.Text &= vbCrLf & "　　　"
        Dim filename As String = GetExeAppPath() + "/System/画像/曲率/曲率方向.png"
        Dim img As Image = Image.FromFile(filename)
        Instance.PictureBox2.Image = img
    End Sub

#End Region

End Class
