Partial Public Class 図取説
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    ''' <summary>
    ''' ButtonA1, ButtonA2 and ButtonA3 each rewrite TextBox3 and PictureBox3 with one topic: the
    ''' overview, the settings, and the window layout.
    ''' </summary>
    Friend WithEvents ButtonA2 As System.Windows.Forms.Button
    Friend WithEvents ButtonA1 As System.Windows.Forms.Button
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ButtonA3 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents ButtonAK As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the picture for whatever topic TextBox3 shows. Each writer sets the text and then the
    ''' image, so the two match after every successful click.
    ''' </summary>
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' ButtonB1 and ButtonB2 do the same for TextBox4 and PictureBox4, giving the overview and the
    ''' settings.
    ''' </summary>
    Friend WithEvents ButtonB2 As System.Windows.Forms.Button
    Friend WithEvents ButtonB1 As System.Windows.Forms.Button
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonB3 As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents ButtonBK As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ButtonC2 As System.Windows.Forms.Button
    Friend WithEvents ButtonC1 As System.Windows.Forms.Button
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ButtonC3 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ButtonCK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonD2 As System.Windows.Forms.Button
    Friend WithEvents ButtonD1 As System.Windows.Forms.Button
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ButtonD3 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents ButtonDK As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ButtonE2 As System.Windows.Forms.Button
    Friend WithEvents ButtonE1 As System.Windows.Forms.Button
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButtonE3 As System.Windows.Forms.Button
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents ButtonEK As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ButtonF2 As System.Windows.Forms.Button
    Friend WithEvents ButtonF1 As System.Windows.Forms.Button
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ButtonF3 As System.Windows.Forms.Button
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents ButtonFK As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Its handler brings 解析動画 forward rather than 図解析図.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' The load handler fills this from 動画立体図/概要.png, and none of the click handlers below replaces
    ''' it.
    ''' </summary>
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' The load handler fills this from 立体概要.png, which is in the same folder as PictureBox7's
    ''' picture. No click handler below replaces it.
    ''' </summary>
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Shared single help window. A disposed form is replaced, so closing the window and asking
    ''' again gives a fresh one.
    ''' </summary>
    Public Shared ReadOnly Property Instance As 図取説
        Get
            ' The form is created, attached to the MDI parent and shown only on first use or after
            ' disposal. Later calls return the existing form without showing it again.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' My.Forms keeps its own default instance of the form and makes a new one when the
                ' stored one has been disposed. After this line, _instance and My.Forms.図取説 are
                ' the same object.
                _instance = My.Forms.図取説
                ' Setting MdiParent before Show makes the window open inside MDIParent1. WinForms
                ' throws if the form assigned as parent is not an MDI container.
                _instance.MdiParent = My.Forms.MDIParent1
                ' The title becomes "図取説 14", since CStr of the Single 14 gives "14".
                Dim ver As Single = 14
                _instance.Text = "図取説 " & CStr(ver)
                ' Callers that only read Instance still get a visible window.
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Image paths below are built on this folder. With no entry assembly it returns "", so each
    ''' path starts at "/System/..." instead.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        Dim asm As System.Reflection.Assembly
        asm = System.Reflection.Assembly.GetEntryAssembly
        ' GetEntryAssembly returns Nothing when the process was not started from a managed
        ' executable, for example when the form is hosted by the designer. Returning "" keeps the
        ' string concatenations in the callers from failing.
        If asm Is Nothing Then Return ""
        ' Location is the full path of the exe, and GetDirectoryName drops the file name and the
        ' trailing separator. For C:\Tools\Gear.exe it gives C:\Tools, so an image path becomes
        ' C:\Tools/System/画像/..., and Windows accepts the mixed separators.
        Return System.IO.Path.GetDirectoryName(asm.Location)
    End Function

    ''' <summary>
    ''' Fills every tab with its overview text and picture. Each text starts with a blank line, and
    ''' its line breaks are placed by hand, full-width spaces keeping wrapped lines under the text
    ''' after 【★】 or 【□】.
    ''' </summary>
    Private Sub ホームソフト解説_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Every write goes through Instance, not Me, so it lands on the shared form. If that form
        ' was disposed, the getter first creates and shows a new one.
        Instance.TextBox3.Text = vbCrLf
        ' After this line the text is two line breaks followed by the heading, so the heading sits
        ' on the third line. Each bare vbCrLf that follows, together with the next vbCrLf & entry,
        ' leaves one empty line between entries.
        Instance.TextBox3.Text &= vbCrLf & "　－概要－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】この図は解析結果を示す基本の図です．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】この図はかみあい状態にある一対のウォームギヤを表します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】この図はウォーム（歯車１）を主体に構成されています．"
        Instance.TextBox3.Text &= vbCrLf

        ' The file name contains a full-width space and a full-width Ｗ. A half-width space or W
        ' would name a different file, and FromFile would fail.
        Dim FName3 As String = GetExeAppPath() & "/System/画像/解析図/解析図　概要Ｗ.png"
        ' Image.FromFile throws if the file is missing or is not a valid image, and the load stops
        ' at the first such file. The file stays locked while the image is in use.
        Dim img3 As Image = Image.FromFile(FName3)
        ' Assigning Image replaces whatever picture the box showed before, and the box redraws
        ' with the new one.
        Instance.PictureBox3.Image = img3

        ' This is the overview that ButtonB1 restores later. The B handlers write only TextBox4
        ' and PictureBox4.
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－概要－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【★】この図は設計基準を中心に描いたものです．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯車のかみあい原理，加工原理は基準ラックを介して説明されます．"
        Instance.TextBox4.Text &= vbCrLf
        ' The folder 解析図Ｓ ends in a full-width Ｓ. It is a different folder from 解析図, which
        ' supplies PictureBox3's images.
        Dim FName4 As String = GetExeAppPath() & "/System/画像/解析図Ｓ/仮想ラック図　概要Ｗ.png"
        Dim img4 As Image = Image.FromFile(FName4)
        Instance.PictureBox4.Image = img4

        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text &= vbCrLf & "　－概要－"
        Instance.TextBox2.Text &= vbCrLf
        ' The text for PictureBox1's tab goes into TextBox2. Pair the boxes by the picture, not by
        ' the number.
        Instance.TextBox2.Text &= vbCrLf & "　　　【★】この図は解析図をホイールを中心に描いたもので，解析結果の理解を助"
        Instance.TextBox2.Text &= vbCrLf & "　　　　　　けます．"
        ' Three full-width spaces after a line break make the spacer lines in this block, where
        ' the other blocks use a bare vbCrLf. Both look empty on screen.
        Instance.TextBox2.Text &= vbCrLf & "　　　"
        Instance.TextBox2.Text &= vbCrLf & "　　　【□】この図は解析図を両歯車軸の中線を軸として半回転させたものです"
        Instance.TextBox2.Text &= vbCrLf & "　　　"

        Dim FName2 As String = GetExeAppPath() & "/System/画像/解析図Ｂ/解析図Ｂ　概要Ｗ.png"
        Dim img2 As Image = Image.FromFile(FName2)
        Instance.PictureBox1.Image = img2

        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　－概要－"
        Instance.TextBox1.Text &= vbCrLf
        Instance.TextBox1.Text &= vbCrLf & "　　　【★】この図はウォーム単体を中心に描いたものです．"
        Instance.TextBox1.Text &= vbCrLf

        ' The folder and the file name carry a full-width １, the same form the text uses when it
        ' calls the worm gear 1.
        Dim FName1 As String = GetExeAppPath() & "/System/画像/歯車１図/歯車１図　概要Ｗ.png"
        Dim img1 As Image = Image.FromFile(FName1)
        ' TextBox1's picture is PictureBox2. The numbers are crossed here too.
        Instance.PictureBox2.Image = img1

        Instance.TextBox5.Text = vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　－概要－"
        Instance.TextBox5.Text &= vbCrLf
        Instance.TextBox5.Text &= vbCrLf & "　　　【★】この図はホイール単体を中心に描いたものです．"
        Instance.TextBox5.Text &= vbCrLf

        ' The folder 歯車２図 likewise uses a full-width ２. Here the text box, picture box and
        ' variable numbers all agree, unlike the TextBox1 and TextBox2 blocks.
        Dim FName5 As String = GetExeAppPath() & "/System/画像/歯車２図/歯車２図　概要Ｗ.png"
        Dim img5 As Image = Image.FromFile(FName5)
        Instance.PictureBox5.Image = img5

        Instance.TextBox6.Text = vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－概要－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】この図は解析結果を示す特性図です．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】この図は切り下げ等の解析結果を示す最初の図です．"
        Instance.TextBox6.Text &= vbCrLf

        ' This image and PictureBox7's are both named 概要.png and differ only by folder, 特性図 or
        ' 動画立体図. Moving either file into the other folder would show the wrong picture.
        Dim FName6 As String = GetExeAppPath() & "/System/画像/特性図/概要.png"
        Dim img6 As Image = Image.FromFile(FName6)
        Instance.PictureBox6.Image = img6

        Instance.TextBox7.Text = vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－概要－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】動画図には歯面のかみあい動画が再生されます．"
        Instance.TextBox7.Text &= vbCrLf

        ' The folder 動画立体図 serves both PictureBox7 and PictureBox8: 概要.png here, and 立体概要.png in
        ' the next block.
        Dim FName7 As String = GetExeAppPath() & "/System/画像/動画立体図/概要.png"
        Dim img7 As Image = Image.FromFile(FName7)
        Instance.PictureBox7.Image = img7

        Instance.TextBox8.Text = vbCrLf
        Instance.TextBox8.Text &= vbCrLf & "　－概要－"
        Instance.TextBox8.Text &= vbCrLf
        Instance.TextBox8.Text &= vbCrLf & "　　　【★】立体図には歯面の立体画が表示されます．"
        Instance.TextBox8.Text &= vbCrLf

        Dim FName8 As String = GetExeAppPath() & "/System/画像/動画立体図/立体概要.png"
        Dim img8 As Image = Image.FromFile(FName8)
        ' Within each block the text is written before FromFile runs. A missing file therefore
        ' leaves that block's text in place, while its picture and every later block keep their
        ' earlier contents.
        Instance.PictureBox8.Image = img8

    End Sub

    ''' <summary>
    ''' Buttons AK to EK all open the same analysis window. Only FK, Button4 and Button8 open other
    ''' windows.
    ''' </summary>
    Private Sub ButtonAK_Click(sender As Object, e As EventArgs) Handles ButtonAK.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' These are the same two calls as ButtonAK. Show makes the window visible if it is hidden, and
    ''' BringToFront raises it above its siblings, which matters when it was already open behind
    ''' this window.
    ''' </summary>
    Private Sub ButtonBK_Click(sender As Object, e As EventArgs) Handles ButtonBK.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' This handler is identical to the AK and BK handlers; it differs only in the button it
    ''' handles.
    ''' </summary>
    Private Sub ButtonCK_Click(sender As Object, e As EventArgs) Handles ButtonCK.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub

    Private Sub ButtonDK_Click(sender As Object, e As EventArgs) Handles ButtonDK.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' This is the last of the five handlers that open 図解析図. ButtonFK below is the first that
    ''' targets a different window.
    ''' </summary>
    Private Sub ButtonEK_Click(sender As Object, e As EventArgs) Handles ButtonEK.Click
        図解析図.Instance.Show()
        図解析図.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens 図特性図 instead of 図解析図, with the same order of Show and then BringToFront.
    ''' </summary>
    Private Sub ButtonFK_Click(sender As Object, e As EventArgs) Handles ButtonFK.Click
        図特性図.Instance.Show()
        図特性図.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens 解析動画 in the same way, so an existing window is reused and raised.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        解析動画.Instance.Show()
        解析動画.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens 解析立体 in the same way as the other handlers.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        解析立体.Instance.Show()
        解析立体.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Restores the overview after a detail page. Its text and image must stay the same as the
    ''' TextBox3 part of the load handler, or returning here shows a different overview from the
    ''' first one.
    ''' </summary>
    Private Sub ButtonA1_Click(sender As Object, e As EventArgs) Handles ButtonA1.Click
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－概要－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】この図は解析結果を示す基本の図です．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】この図はかみあい状態にある一対のウォームギヤを表します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】この図はウォーム（歯車１）を主体に構成されています．"
        Instance.TextBox3.Text &= vbCrLf
        Dim FName3 As String = GetExeAppPath() & "/System/画像/解析図/解析図　概要Ｗ.png"
        ' The picture is read from disk again on each click rather than kept from the load, so the
        ' file must still be present when the button is pressed.
        Dim img3 As Image = Image.FromFile(FName3)
        Instance.PictureBox3.Image = img3
    End Sub


    ''' <summary>
    ''' Each A button replaces all of TextBox3 and PictureBox3, so only one topic is shown at a
    ''' time.
    ''' </summary>
    Private Sub ButtonA2_Click(sender As Object, e As EventArgs) Handles ButtonA2.Click
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－図センター－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】画面センターに位置する点を，ウォームの歯車中心すなわち静止"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　座標（Ｘ，Ｙ，Ｚ）の原点Ｏ1にするか，設計基準点Ｐにするか選択"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－倍率－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図の倍率を指定します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図のイニシャルの倍率は，対象の大きさにかかわらず図の中に収"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　まるように，できるだけ最適化を図って設定しています．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】図の倍率はこのイニシャルの倍率に対する倍率です．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】これは他の図も同様です．"
        Instance.TextBox3.Text &= vbCrLf
        ' The 0.1 to 100 range is only stated in this text. The zoom input is not checked here.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
        Instance.TextBox3.Text &= vbCrLf
        ' The picture switches from the overview image to the settings image together with the
        ' text, and ButtonA1 switches it back.
        Dim FName3 As String = GetExeAppPath() & "/System/画像/解析図/詳細設定.png"
        Dim img3 As Image = Image.FromFile(FName3)
        Instance.PictureBox3.Image = img3
    End Sub

    Private Sub ButtonA3_Click(sender As Object, e As EventArgs) Handles ButtonA3.Click
        ' The headings between － marks describe the analysis window area by area: upper left,
        ' middle left, lower left and the main right part. The text must change together with that
        ' window's layout.
        Instance.TextBox3.Text = vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－ボタン類（左上部）－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】Back　基本諸元設計へ　　：基本諸元設計へ移動します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－進度表示（左中部）－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯車１の全歯面進度　　：歯車１の全歯面計算時の進度を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯車２の全歯面進度　　：歯車２の全歯面計算時の進度を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        ' This heading points to the 詳細設定 entry instead of repeating it. That entry is the text
        ' ButtonA2 shows, with 詳細設定.png as its picture.
        Instance.TextBox3.Text &= vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－諸量（左下部）－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】諸量を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　－図表示（右主要部）－"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox3.Text &= vbCrLf
        ' The continuation lines of this entry are indented deeper than the others, toward the
        ' description after the colon rather than under the 【□】 label.
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】座標　　：図中の座標はウォームの歯車中心Ｏ1を原点とする"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　　　　　　　静止座標（Ｘ，Ｙ，Ｚ）です．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】歯車中心はウォーム軸と両歯車軸の共通垂線の交点です．静"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　止座標のＸは歯車軸の共通垂線方向，Ｚはウォーム軸方向，Ｙ"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　はＸとＺに垂直な方向にとります．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】Ｐは設計基準点を示します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】Ｓ１はウォーム軸（歯車１軸），Ｓ２はホイール軸（歯車２軸）を示"
        Instance.TextBox3.Text &= vbCrLf & "　　　　　　　します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】目盛り　　：図の上と左に目盛りを示します．単位はｍｍです．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox3.Text &= vbCrLf
        Instance.TextBox3.Text &= vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox3.Text &= vbCrLf
        ' This topic uses the main analysis image rather than the settings image used by A2.
        Dim FName3 As String = GetExeAppPath() & "/System/画像/解析図/解析図　解析図Ｗ.png"
        Dim img3 As Image = Image.FromFile(FName3)
        Instance.PictureBox3.Image = img3

    End Sub

    ''' <summary>
    ''' Same as the TextBox4 part of the load handler. Keep the two identical.
    ''' </summary>
    Private Sub ButtonB1_Click(sender As Object, e As EventArgs) Handles ButtonB1.Click
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－概要－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【★】この図は設計基準を中心に描いたものです．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】歯車のかみあい原理，加工原理は基準ラックを介して説明されます．"
        Instance.TextBox4.Text &= vbCrLf
        ' This picture is reloaded from disk in the same way as the ButtonA1 picture, so this file
        ' must also be present when the button is clicked.
        Dim FName4 As String = GetExeAppPath() & "/System/画像/解析図Ｓ/仮想ラック図　概要Ｗ.png"
        Dim img4 As Image = Image.FromFile(FName4)
        Instance.PictureBox4.Image = img4
    End Sub

    ''' <summary>
    ''' Unlike A2, this view offers no centre choice: the text states the centre is fixed at point
    ''' P.
    ''' </summary>
    Private Sub ButtonB2_Click(sender As Object, e As EventArgs) Handles ButtonB2.Click
        ' The B2 text is shorter than A2's. It has no explanation of the initial zoom, only the
        ' zoom line and the range line.
        Instance.TextBox4.Text = vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－図センター－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】画面センターは設計基準点Ｐで固定です．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　－倍率－"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】図の倍率を指定します．"
        Instance.TextBox4.Text &= vbCrLf
        Instance.TextBox4.Text &= vbCrLf & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
        Instance.TextBox4.Text &= vbCrLf
        ' It has the same name as A2's 詳細設定.png but is read from 解析図Ｓ. The two files can differ,
        ' and swapping the folders would show the other view's settings picture.
        Dim FName4 As String = GetExeAppPath() & "/System/画像/解析図Ｓ/詳細設定.png"
        Dim img4 As Image = Image.FromFile(FName4)
        Instance.PictureBox4.Image = img4
    End Sub

End Class
