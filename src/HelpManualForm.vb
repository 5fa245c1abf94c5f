' Shows a help manual form inside the MDI parent that gives an overview text and picture for each
' of four topics: sliding velocity, relative curvature, tooth contact and undercut. The shared
' Instance property creates and shows the form on first use or after it has been disposed. Showing
' it raises Load, which fills every text box and picture box through that same Instance. The
' images are read from folders beside the entry executable, located with GetExeAppPath. The four
' home buttons bring the home form forward, and ButtonA1 rebuilds the sliding-velocity text and
' picture exactly as Load first set them.
Partial Public Class HelpManualForm
    Inherits System.Windows.Forms.Form

    'ホーム取説２を表示
    Public Shared ReadOnly Property Instance As HelpManualForm
        Get
            'まだフォームが生成されていない、
            'またはすでに破棄されている場合は、インスタンスを再生成する
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' My.Forms hands back the project's default instance of this form, and VB creates
                ' a fresh one when the previous default instance was disposed, so a closed manual
                ' reopens with new controls.
                _instance = My.Forms.HelpManualForm
                _instance.MdiParent = MDIParent1
                Dim m_verup As Single = 5.0
                ' Concatenating the Single 5.0 converts it to the string "5", so the caption reads
                ' "ホーム取説Ⅱ 5".
                _instance.Text = "ホーム取説Ⅱ " & m_verup
                ' _instance is assigned before Show. Show raises Load, and Load reads Instance
                ' many times, so those reads find the live form and return it instead of entering
                ' this creation branch again.
                _instance.Show()
            End If

            ' When the form already exists and is not disposed, it is returned without calling
            ' Show or BringToFront, so its current visibility and z-order are left unchanged.
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Gives the base folder for the relative image paths used in Load and ButtonA1.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim assembly As System.Reflection.Assembly = System.Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly can return Nothing, for example when the code is entered from unmanaged
        ' code. With the empty result, the image paths below start with "/" and resolve from the
        ' root of the current drive.
        If assembly Is Nothing Then
            Return ""
        End If
        ' GetDirectoryName returns the folder with no trailing separator, so callers add their own
        ' leading "/" before "System". Windows accepts the mix of "\" and "/" separators.
        Return System.IO.Path.GetDirectoryName(assembly.Location)
    End Function

    ''' <summary>
    ''' Fills four text and picture pairs in order: TextBox77 with PictureBox1 for speed, TextBox1
    ''' with PictureBox2 for curvature, TextBox2 with PictureBox3 for tooth contact, and TextBox3
    ''' with PictureBox4 for undercut.
    ''' </summary>
    Private Sub ホームソフト解説_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The first assignment replaces any earlier text and starts with one line break. Each
        ' later append puts vbCrLf before its own text, so an append of vbCrLf alone produces an
        ' empty line between bullet points.
        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　－概要－"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　【□】すべりは摩耗因子の１つになります．"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　【□】すべりは歯車速度１と２の相対速度により発生します．"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　【□】歯車速度１，２は歯車軸のまわりの回転速度です．"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf
        ' One bullet sentence is split over two appends. The second part is indented with
        ' full-width spaces so it lines up under the bullet text.
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　【□】相対速度は歯車１と２の相対速度で瞬間軸のまわりのねじ運動になりま"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　　　　す．"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　【□】接触点でのこの相対速度の方向は歯面接線方向であり，すべり方向，"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　　　　摩耗方向となります．"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf


        Dim pic1 As String = GetExeAppPath() & "/System/画像/速度/概要.png"
        ' Image.FromFile throws when the file is missing or is not a readable image, and that ends
        ' Load before the later text boxes and pictures are filled.
        Dim pic77 As System.Drawing.Image = _
        System.Drawing.Image.FromFile(pic1)
        Instance.PictureBox1.Image = pic77


        ' Curvature overview text. It uses the same line-building pattern as the speed section
        ' above.
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　－概要－"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】相対曲率は摩耗と関係します．大きいほど摩耗しやすいと言えます．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】全方向表示の場合，曲率は回転対称となります．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf + "　　　【□】なお，180度差の２つの方向の曲率は実質的には同じです．"
        Instance.TextBox1.Text = Instance.TextBox1.Text + vbCrLf

        Dim pic2 As String = GetExeAppPath() & "/System/画像/曲率/概要.png"
        Dim pic11 As System.Drawing.Image = _
        System.Drawing.Image.FromFile(pic2)
        Instance.PictureBox2.Image = pic11

        ' Tooth contact overview text. Appending a line of only full-width spaces takes the place
        ' of a plain blank line here.
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　－概要－"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】歯あたりはかみあい，摩耗等に関係します．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　【□】接触点での瞬間的な歯あたりは歯面１，２で同じですが，各歯車の"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　回転後の歯あたりは瞬間的歯あたりの軌跡で，歯面上の触線に沿"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf + "　　　　　　って現れます．"
        Instance.TextBox2.Text = Instance.TextBox2.Text + vbCrLf

        Dim pic3 As String = GetExeAppPath() & "/System/画像/歯あたり/概要.png"
        Dim pic21 As System.Drawing.Image = _
        System.Drawing.Image.FromFile(pic3)
        Instance.PictureBox3.Image = pic21


        ' Undercut overview text. A row of full-width spaces, rather than an empty append, is used
        ' as the spacer between bullets, and a second heading introduces 【※】 notes that undercut
        ' analysis is slow and that variables out of range are not calculated.
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　－概要－　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　【□】ここでは主として歯車２の切り下げを扱います．"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　【□】歯数が小さいと切り下げが発生します．"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　【□】切り下げは歯元がえぐり取られる現象です．"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　【□】切り下げが発生する最小歯数は転位，圧力角等の影響を受けます．"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　【□】切り下げを防止するには歯数を多くとることが有効です．"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　【□】歯数を多くとることができない場合は，転位させることが有効です．"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　【□】また，圧力角，ねじれ角，条数等を大きくとることにより切り下げを小"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　さくできます．"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　－注意－　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　【※】切り下げ解析は時間がかかります．"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　【※】解析の変数が範囲外の部分は計算されません．"
        Instance.TextBox3.Text = Instance.TextBox3.Text + vbCrLf + "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"

        Dim pic4 As String = GetExeAppPath() & "/System/画像/切り下げ/概要.png"
        Dim pic31 As System.Drawing.Image = _
        System.Drawing.Image.FromFile(pic4)
        Instance.PictureBox4.Image = pic31

    End Sub

    ''' <summary>
    ''' Each of the four home buttons (AH, BH, CH, DH) has the same body. It shows the home form's
    ''' shared instance and raises it above the other windows, and this manual stays open behind it.
    ''' </summary>
    Private Sub ButtonAH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub ButtonBH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub ButtonCH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub ButtonDH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Rewrites the sliding-velocity text and picture with the same content Load gave them. The
    ''' first assignment discards whatever TextBox77 held before, so repeated clicks do not stack
    ''' copies of the text.
    ''' </summary>
    Private Sub ButtonA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonA1.Click

        Instance.TextBox77.Text = vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　－概要－"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　【□】すべりは摩耗因子の１つになります．"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　【□】すべりは歯車速度１と２の相対速度により発生します．"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　【□】歯車速度１，２は歯車軸のまわりの回転速度です．"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　【□】相対速度は歯車１と２の相対速度で瞬間軸のまわりのねじ運動になりま"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　　　　す．"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　【□】接触点でのこの相対速度の方向は歯面接線方向であり，すべり方向，"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf + "　　　　　　摩耗方向となります．"
        Instance.TextBox77.Text = Instance.TextBox77.Text + vbCrLf

        ' This is the same path Load uses, so a missing or unreadable file throws here in the same
        ' way. The image is read from disk again on every click.
        Dim pic1 As String = GetExeAppPath() & "/System/画像/速度/概要.png"
        Dim pic77 As System.Drawing.Image = _
        System.Drawing.Image.FromFile(pic1)
        Instance.PictureBox1.Image = pic77

    End Sub


End Class
