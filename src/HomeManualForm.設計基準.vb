' Event handlers that fill the form's help panels: each button click rebuilds a multi-line block
' of Japanese explanatory text in a text box and then shows a matching PNG diagram in a picture
' box. All handlers reach their controls through Instance rather than Me, so the output appears on
' whatever form Instance refers to. The Button14b handler writes to TextBox5b and PictureBox5b,
' while every ButtonA handler shares TextBox77 and PictureBox1, so those pages replace one
' another. No state is kept between clicks, and the handlers may run in any order.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles binds this to Button14b's Click. It fills the TextBox5b/PictureBox5b panel, separate
    ''' from the TextBox77 panel the ButtonA handlers use, so its page can stay visible next to
    ''' theirs.
    ''' </summary>
    Private Sub Button14b_Click(sender As Object, e As EventArgs) Handles Button14b.Click
        ' Assigning rather than appending throws away whatever page was shown before, so a second
        ' click gives the same text instead of a doubled one. The page starts with an empty line
        ' because the value is vbCrLf and every later line is prefixed with vbCrLf.
        Instance.TextBox5b.Text = vbCrLf
        Instance.TextBox5b.Text += vbCrLf & "　－各種設計３－　　"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf & "　　　【□】かみあい率，最終バックラッシュ，各種歯幅，最終切り下げ指標，転"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　位係数等が対象です．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf & "　　　【□】基本諸元Ⅳ設計時の評価，最終評価の役割も果たします．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf & "　　　【★】転位等後のかみあい率が示されますので確認してください．"
        Instance.TextBox5b.Text += vbCrLf
        Instance.TextBox5b.Text += vbCrLf & "　　　【★】最終のバックラッシュ量が示されますので確認してください．"
        ' Lines holding only full-width spaces act as blank separators between bullet items. The
        ' full-width spaces on continuation lines line their text up under the text after a 【□】 or
        ' 【★】 marker.
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　"
        Instance.TextBox5b.Text += vbCrLf & "　　　【★】参考歯幅も更新されますので，必要に応じて変更してください．"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　"
        Instance.TextBox5b.Text += vbCrLf & "　　　【★】転位等後の切り下げ指標の数値が示されますので確認してください．"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　"
        Instance.TextBox5b.Text += vbCrLf & "　　　【★】｢指標零の転位係数｣は，転位係数にこの数値を加えたもので，切り"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　下げ指標を零にすることができます．"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　"
        Instance.TextBox5b.Text += vbCrLf & "　　　【★】ボタン｢指標零｣をクリックすれば，この数値が転位係数に代入され，"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　ます．"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　"
        Instance.TextBox5b.Text += vbCrLf & "　　　【□】また，ボタン｢軸間距離一定｣をクリックすれば，転位係数１の値が転位"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　係数２の逆符号の値により置換され，誤差零の場合に軸間距離"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　が一定に保たれます．これは，ウォームが切り下げに強いために可"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　能となります．"
        Instance.TextBox5b.Text += vbCrLf & "　　　　　　　　"
        ' The image path is the executable's folder plus a fixed relative path under System/画像, so
        ' the PNG files must be deployed next to the executable. Windows file APIs accept the
        ' forward slashes in it.
        Dim selectedFile As String = GetExeAppPath() + "/System/画像/各種設計/各種設計３.png"
        Dim img As System.Drawing.Image
        ' Image.FromFile throws FileNotFoundException for a missing file and OutOfMemoryException
        ' for a file that is not a valid image. Either exception leaves this Click handler. The
        ' text is already set by then, because it is written before the image is loaded.
        img = System.Drawing.Image.FromFile(selectedFile)
        ' GDI+ keeps the source file open while the loaded Image is alive, so the PNG cannot be
        ' replaced on disk while it is displayed.
        Instance.PictureBox5b.Image = img
    End Sub
    ''' <summary>
    ''' Shows the overview page of the design-reference help in TextBox77 and PictureBox1. It
    ''' follows the same reset-then-append pattern as the other handlers.
    ''' </summary>
    Private Sub ButtonA1_Click(sender As Object, e As EventArgs) Handles ButtonA1.Click
        ' Each += builds a new string and sets Text again, so the box is redrawn with the growing
        ' content at every step. Only the final string matters to the user.
        Instance.TextBox77.Text = vbCrLf
        ' The trailing full-width spaces after the heading pad the line width and do not affect
        ' the content.
        Instance.TextBox77.Text += vbCrLf & "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】基本の設計基準としては，設計基準面と設計基準点があります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面は設計基準点を中心に，設計基準点での歯面法線が設計基準"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　面上にあるように構成され，かみあいもこの点を中心に広がります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準としては，他にピッチ平面，ピッチ円筒等があります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】転位歯車等でかみあい諸元の場合の設計基準は異なります．設計"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　基準点は共通垂線上になくピッチ円筒はピッチ円錐になります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面構成，諸元設計，かみ合い原理等の説明は，これらの設計基準"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　を介してなされます．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【★】従って，設計基準は歯車を理解し設計する上で重要であるといえます．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】以下ではまず標準歯形の場合を中心に述べ，しかる後に転位歯形の"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　場合について述べます．"
        ' The file name contains a full-width space and full-width letters, so it must match the
        ' name on disk character for character or FromFile fails.
        Dim selectedFile As String = GetExeAppPath() + "/System/画像/設計基準/設計基準　概要Ｗ.png"
        Dim img As System.Drawing.Image
        img = System.Drawing.Image.FromFile(selectedFile)
        Instance.PictureBox1.Image = img
    End Sub
    ''' <summary>
    ''' Describes the two groups of selectable display items and the display type. The □ items are
    ''' plain text inside the string, not check boxes, so clicking them in the text box does
    ''' nothing.
    ''' </summary>
    Private Sub ButtonA2_Click(sender As Object, e As EventArgs) Handles ButtonA2.Click
        ' Writes to TextBox77 like the other ButtonA handlers, replacing any earlier page there.
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－設計基準選択１－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】以下の項目から表示したい項目を選択します．複数選択が可能です．"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　※歯車諸元の場合の歯面法線は適用されません．"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　□設計基準面"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　□歯車中心線"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　□歯車中心線垂直線"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　□歯面法線"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　－設計基準選択２－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】以下の項目から表示したい項目を選択します．複数選択が可能です．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　□ピッチ平面"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　□ピッチ円"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　□ピッチ円筒１"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　　　□同母線"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　□ピッチ円筒２"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　　　□同母線"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　□相対速度線"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　－表示タイプ－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】表示タイプはホーム画面で選択します．"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        ' Loads the diagram for the selection page into PictureBox1, replacing the image set by an
        ' earlier ButtonA click.
        Dim selectedFile As String = GetExeAppPath() + "/System/画像/設計基準/設計基準選択.png"
        Dim img As System.Drawing.Image
        img = System.Drawing.Image.FromFile(selectedFile)
        Instance.PictureBox1.Image = img
    End Sub
    ''' <summary>
    ''' Shows the analysis page, which explains the design reference plane and design reference
    ''' point shown in the diagram. The text mentions a figure on the right, which refers to
    ''' PictureBox1's content set at the end of this handler.
    ''' </summary>
    Private Sub ButtonA4_Click(sender As Object, e As EventArgs) Handles ButtonA4.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ここでは設計の際に基準となる設計基準を視覚的に示します．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準としては，｢設計基準面，設計基準点｣や｢ピッチ平面，ピッ"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　チ円筒等｣があります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－主要設計基準－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】主要な設計基準としては，設計基準面と設計基準点があります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準面と設計基準点は諸元を決定する上で重要な要素です．"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に，設計基準面，設計基準点を示します．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準面は歯車２軸に垂直な平面に近い平面となります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面は設計基準点を中心に，設計基準点での歯面法線が設計基準"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　面上にあるように構成され，かみあいもこの点を中心に広がります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準面上には基準ラック歯形が設定され，ピッチ，モジュール，"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　圧力角，歯形寸法，会線等が設計基準面上で論じられます．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図の歯車中心線垂直線は，設計基準点を通り歯車軸の共通垂線"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　（歯車中心線）に垂直な，設計基準面上の直線です．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】歯面法線は，会線（接触点軌跡線）に一致します．"
        Instance.TextBox77.Text += vbCrLf
        ' The image is assigned only after the full text is built, so a missing file leaves the
        ' new text displayed with the previous image still in PictureBox1.
        Dim selectedFile As String = GetExeAppPath() + "/System/画像/設計基準/設計基準.png"
        Dim img As System.Drawing.Image
        img = System.Drawing.Image.FromFile(selectedFile)
        Instance.PictureBox1.Image = img
    End Sub
    ''' <summary>
    ''' Shows the second design-reference page, covering the pitch plane, pitch cylinders, pitch
    ''' circles and the relative-velocity direction line. It uses the same controls and pattern as
    ''' ButtonA4.
    ''' </summary>
    Private Sub ButtonA5_Click(sender As Object, e As EventArgs) Handles ButtonA5.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－設計基準２－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準としては，主要設計基準の他にピッチ平面，ピッチ円筒等が"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　あります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ピッチ平面，ピッチ円筒は諸元を決定する上で重要な要素です．"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図にピッチ平面，ピッチ円筒等を示します．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ピッチ平面は歯車軸の共通垂線に垂直な設計基準点を通る平面です．"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　設計基準面とは歯車中心垂直線上で交わります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ピッチ平面上には設計基準点での歯車速度が表示され，各種ピッチ，"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　各種モジュール，相対速度方向線等がピッチ平面上で論じられます．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ピッチ円筒１，２は歯車軸を軸とし設計基準点を通る円筒で，ピッチ平"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　面に接します．この接線がピッチ円筒母線１，２です．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ピッチ円１，２は歯車１，２軸を軸とする設計基準点を通る円です．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】相対速度方向線は，設計基準点を通り相対速度方向を向く直線で，設"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　計基準面に垂直です．"
        Instance.TextBox77.Text += vbCrLf
        ' The diagram path differs from ButtonA4's only by the ２ suffix in the file name, and each
        ' handler is tied to its own file.
        Dim selectedFile As String = GetExeAppPath() + "/System/画像/設計基準/設計基準２.png"
        Dim img As System.Drawing.Image
        img = System.Drawing.Image.FromFile(selectedFile)
        Instance.PictureBox1.Image = img
    End Sub
    ''' <summary>
    ''' Explains how the design reference plane and design reference point are each defined from the
    ''' common perpendicular of the worm and wheel axes, and that fixing one determines the other.
    ''' </summary>
    Private Sub ButtonA6_Click(sender As Object, e As EventArgs) Handles ButtonA6.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－設計基準面と設計基準点－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】右図に設計基準面と設計基準点を示します．"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準面はウォーム軸とホイール軸の共通垂線を含む平面で，設計"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　基準点での相対速度に垂直な平面です．"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準面は共通垂線を軸とする回転角(傾き)で特定されます．"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準点はウォーム軸とホイール軸の共通垂線上の点で，相対速度"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　　が設計基準面に垂直な点です．"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準点は共通垂線上の位置で特定されます．"
        Instance.TextBox77.Text += vbCrLf & "　　　"
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準面と設計基準点は一方が与えられれば他方が定まります．"
        ' The two bare vbCrLf lines add empty lines at the end, so the last bullet is not flush
        ' with the bottom of the text.
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf
        ' This file name also uses a full-width space and a full-width letter, so the name on disk
        ' must match exactly.
        Dim selectedFile As String = GetExeAppPath() + "/System/画像/設計基準/設計基準　設計基準面と設計基準点Ｗ.png"
        Dim img As System.Drawing.Image
        img = System.Drawing.Image.FromFile(selectedFile)
        Instance.PictureBox1.Image = img
    End Sub
    ''' <summary>
    ''' Describes two equivalent constructions of the design reference plane: rotating a plane about
    ''' the common perpendicular, or moving a point along it. Only the text and the diagram file
    ''' differ from the neighbouring handlers.
    ''' </summary>
    Private Sub ButtonA7_Click(sender As Object, e As EventArgs) Handles ButtonA7.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－設計基準面の構成－　　"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ウォーム軸に垂直でウォーム軸とホイール軸の共通垂線およびホイ"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　ール軸を含む平面を考えます．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】この平面をウォーム軸とホイール軸の共通垂線のまわりに回転させ設"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　計基準面とします．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準点は相対速度が設計基準面に垂直な点です．この点はウォ"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　ーム軸とホイール軸の共通垂線上の点になります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】または，ウォーム軸とホイール軸の共通垂線上の点を考えます．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】この点を共通垂線上を移動させ設計基準点とします．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準面は設計基準点での相対速度に垂直な，ウォーム軸とホイ"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　ール軸の共通垂線を含む平面になります．"
        Instance.TextBox77.Text += vbCrLf
        ' The PNG is read from disk again on every click, so no image is cached between presses of
        ' the same button.
        Dim selectedFile As String = GetExeAppPath() + "/System/画像/設計基準/設計基準面構成.png"
        Dim img As System.Drawing.Image
        img = System.Drawing.Image.FromFile(selectedFile)
        Instance.PictureBox1.Image = img
    End Sub
    ''' <summary>
    ''' Explains the lead angle and helix angle as angles measured against the gear axis at the
    ''' design reference point, and that one is the complement of the other.
    ''' </summary>
    Private Sub ButtonA8_Click(sender As Object, e As EventArgs) Handles ButtonA8.Click
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　－進み角とねじれ角－"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ウォーム歯面とピッチ円筒の交線は設計基準点を通るつるまき線とな"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　ります．（ヘルプ歯面を参照ください）"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】歯車軸と設計基準点でのつるまき線の接線方向の角度がねじれ角，"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　その余角が進み角となります．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】設計基準点でのつるまき線の方向は相対速度方向です．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】従って，進み角は歯車軸と設計基準点での相対速度の角度の余角で"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　あるとも言えます．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】歯車軸と設計基準点での相対速度の角度は設計基準面の傾き角に等"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　しいです．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】従って，ウォームのねじれ角は設計基準面の傾き角，進み角はその余"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　角であるとも言えます．"
        Instance.TextBox77.Text += vbCrLf
        Instance.TextBox77.Text += vbCrLf & "　　　【□】ウォームでは進み角が，ホイールではねじれ角が主として使用されます"
        Instance.TextBox77.Text += vbCrLf & "　　　　　　が，この２つは同角です．"
        Instance.TextBox77.Text += vbCrLf
        ' This is the last handler in the chain that targets PictureBox1. Like the others, it lets
        ' a load failure propagate after the text has already been replaced.
        Dim selectedFile As String = GetExeAppPath() + "/System/画像/設計基準/進み角とねじれ角.png"
        Dim img As System.Drawing.Image
        img = System.Drawing.Image.FromFile(selectedFile)
        Instance.PictureBox1.Image = img
    End Sub
End Class
