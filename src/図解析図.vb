' Hosts twenty picture boxes, arranged by the button handlers into five groups of four views keyed
' 平, 正, 側 and 斜, each group with no prefix or an S, B, １ or ２ prefix, and lets the user print,
' preview or copy any one of them. The Instance property creates or revives the single MDI child
' form and gives every picture box its own blank bitmap sized to the box, which the print and
' clipboard handlers later read. Print and preview buttons write a view key into TextBox11 and
' then start PrintDocument2, whose PrintPage handler reads that key back to choose the picture
' box, so the key must be written before printing starts. 座標基準 packs scale and angle values read
' from the 設計基本諸元設計 and 設定表示設定 forms into an array, and 座標コントロール calls the drawing routines in a
' fixed order.
Partial Public Class 図解析図
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One document is shared by every print and preview button, and its PrintPage handler is the
    ''' only place a page is drawn, one image per job.
    ''' </summary>
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' The preview dialog is reused by all preview buttons and is bound to PrintDocument2 each time
    ''' before it opens.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog2 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Carries the view key from a button handler to PrintDocument2_PrintPage; it must hold one of
    ''' the twenty strings the buttons write, compared exactly, so the full-width １ and ２ matter.
    ''' </summary>
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox1 to PictureBox20 map in order to 平, 正, 側, 斜, then the S, B, １ and ２ versions of
    ''' the same four, e.g. S側 is PictureBox7 and ２斜 is PictureBox20.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button

    ''' <summary>
    ''' A single PageSettings object is created with the form and assigned to PrintDocument2 by
    ''' every preview button, so all previews share it; the direct print buttons do not assign it.
    ''' </summary>
    Private PageSetting As New System.Drawing.Printing.PageSettings

    ''' <summary>
    ''' Backing field for Instance; it holds the one form reused while it is alive and is replaced
    ''' once that form has been disposed.
    ''' </summary>
    Private Shared _instance As 図解析図

    ''' <summary>
    ''' Returns the live form, building it on first use or after it was closed and disposed; the
    ''' handlers here reach their controls through this property rather than through Me.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As 図解析図
        Get
            ' OrElse skips the IsDisposed check when the field is Nothing, so the first call never
            ' dereferences an empty field.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' My.Forms hands back the project's default instance of this form, creating a
                ' fresh one when the earlier one was disposed.
                _instance = My.Forms.図解析図
                ' Setting MdiParent before Show makes the form open inside the MDIParent1 window
                ' rather than as a top-level window.
                _instance.MdiParent = MDIParent1

                ' With the value 13 the caption becomes 図解析図 13, since the Single is joined to the
                ' string through &.
                Dim 図解析図のバージョン As Single = 13
                _instance.Text = "図解析図 " & 図解析図のバージョン
                ' The canvases below are made after Show, each sized from its box at that moment
                ' and assigned only here; a box with zero width or height would make New Bitmap
                ' throw ArgumentException.
                _instance.Show()

                'Bitmap型の新しいインスタンスの作成
                Dim canvas1 As New Bitmap(_instance.PictureBox1.Width, _instance.PictureBox1.Height)
                'PictureBox1にImageオブジェクトを設定する
                _instance.PictureBox1.Image = canvas1

                'Bitmap型の新しいインスタンスの作成
                Dim canvas2 As New Bitmap(_instance.PictureBox2.Width, _instance.PictureBox2.Height)
                'PictureBox2にImageオブジェクトを設定する
                _instance.PictureBox2.Image = canvas2

                'Bitmap型の新しいインスタンスの作成
                Dim canvas3 As New Bitmap(_instance.PictureBox3.Width, _instance.PictureBox3.Height)
                'PictureBox3にImageオブジェクトを設定する
                _instance.PictureBox3.Image = canvas3

                'Bitmap型の新しいインスタンスの作成
                Dim canvas4 As New Bitmap(_instance.PictureBox4.Width, _instance.PictureBox4.Height)
                'PictureBox4にImageオブジェクトを設定する
                _instance.PictureBox4.Image = canvas4

                'Bitmap型の新しいインスタンスの作成
                Dim canvas5 As New Bitmap(_instance.PictureBox5.Width, _instance.PictureBox5.Height)
                'PictureBox5にImageオブジェクトを設定する
                _instance.PictureBox5.Image = canvas5

                'Bitmap型の新しいインスタンスの作成
                Dim canvas6 As New Bitmap(_instance.PictureBox6.Width, _instance.PictureBox6.Height)
                'PictureBox6にImageオブジェクトを設定する
                _instance.PictureBox6.Image = canvas6

                'Bitmap型の新しいインスタンスの作成
                Dim canvas7 As New Bitmap(_instance.PictureBox7.Width, _instance.PictureBox7.Height)
                'PictureBox7にImageオブジェクトを設定する
                _instance.PictureBox7.Image = canvas7

                'Bitmap型の新しいインスタンスの作成
                Dim canvas8 As New Bitmap(_instance.PictureBox8.Width, _instance.PictureBox8.Height)
                'PictureBox8にImageオブジェクトを設定する
                _instance.PictureBox8.Image = canvas8

                'Bitmap型の新しいインスタンスの作成
                Dim canvas9 As New Bitmap(_instance.PictureBox9.Width, _instance.PictureBox9.Height)
                'PictureBox9にImageオブジェクトを設定する
                _instance.PictureBox9.Image = canvas9

                'Bitmap型の新しいインスタンスの作成
                Dim canvas10 As New Bitmap(_instance.PictureBox10.Width, _instance.PictureBox10.Height)
                'PictureBox10にImageオブジェクトを設定する
                _instance.PictureBox10.Image = canvas10

                'Bitmap型の新しいインスタンスの作成
                Dim canvas11 As New Bitmap(_instance.PictureBox11.Width, _instance.PictureBox11.Height)
                'PictureBox11にImageオブジェクトを設定する
                _instance.PictureBox11.Image = canvas11

                'Bitmap型の新しいインスタンスの作成
                Dim canvas12 As New Bitmap(_instance.PictureBox12.Width, _instance.PictureBox12.Height)
                'PictureBox12にImageオブジェクトを設定する
                _instance.PictureBox12.Image = canvas12

                'Bitmap型の新しいインスタンスの作成
                Dim canvas13 As New Bitmap(_instance.PictureBox13.Width, _instance.PictureBox13.Height)
                'PictureBox13にImageオブジェクトを設定する
                _instance.PictureBox13.Image = canvas13

                'Bitmap型の新しいインスタンスの作成
                Dim canvas14 As New Bitmap(_instance.PictureBox14.Width, _instance.PictureBox14.Height)
                'PictureBox14にImageオブジェクトを設定する
                _instance.PictureBox14.Image = canvas14

                'Bitmap型の新しいインスタンスの作成
                Dim canvas15 As New Bitmap(_instance.PictureBox15.Width, _instance.PictureBox15.Height)
                'PictureBox15にImageオブジェクトを設定する
                _instance.PictureBox15.Image = canvas15

                'Bitmap型の新しいインスタンスの作成
                Dim canvas16 As New Bitmap(_instance.PictureBox16.Width, _instance.PictureBox16.Height)
                'PictureBox16にImageオブジェクトを設定する
                _instance.PictureBox16.Image = canvas16

                'Bitmap型の新しいインスタンスの作成
                Dim canvas17 As New Bitmap(_instance.PictureBox17.Width, _instance.PictureBox17.Height)
                'PictureBox17にImageオブジェクトを設定する
                _instance.PictureBox17.Image = canvas17

                'Bitmap型の新しいインスタンスの作成
                Dim canvas18 As New Bitmap(_instance.PictureBox18.Width, _instance.PictureBox18.Height)
                'PictureBox18にImageオブジェクトを設定する
                _instance.PictureBox18.Image = canvas18

                'Bitmap型の新しいインスタンスの作成
                Dim canvas19 As New Bitmap(_instance.PictureBox19.Width, _instance.PictureBox19.Height)
                'PictureBox19にImageオブジェクトを設定する
                _instance.PictureBox19.Image = canvas19

                'Bitmap型の新しいインスタンスの作成
                Dim canvas20 As New Bitmap(_instance.PictureBox20.Width, _instance.PictureBox20.Height)
                'PictureBox20にImageオブジェクトを設定する
                _instance.PictureBox20.Image = canvas20

            End If
            ' On later calls the existing form is returned untouched, so the canvases made above
            ' keep whatever they hold.
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Button6, Button2, Button5, Button8 and Button59 all show the ホーム form and then call
    ''' BringToFront, which puts it on top even when it was already open behind other MDI children.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        ホーム.Instance.Show()         'ホーム
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ホーム.Instance.Show()         'ホーム
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        ホーム.Instance.Show()         'ホーム
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ホーム.Instance.Show()         'ホーム
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button59_Click(sender As System.Object, e As System.EventArgs) Handles Button59.Click
        ホーム.Instance.Show()         'ホーム
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' The remaining navigation buttons follow the same Show then BringToFront pattern for 設計,
    ''' 設計基本諸元設計, 図特性図 and 図取説.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        設計.Instance.Show()
        設計.Instance.BringToFront()
    End Sub
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        設計基本諸元設計.Instance.Show() '設計諸元表
        設計基本諸元設計.Instance.BringToFront()
    End Sub

    Private Sub Button7_Click_1(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        図特性図.Instance.Show() '特性上
        図特性図.Instance.BringToFront()
    End Sub
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        図取説.Instance.Show() '取り説明図 Excel
        図取説.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Direct print of 平, which selects PictureBox1; the key is written before Print because Print
    ''' raises PrintPage, which reads TextBox11, and it sends the page to the document's printer
    ''' with no dialog.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Instance.TextBox11.Text = "平"
        PrintDocument2.Print()
    End Sub

    ''' <summary>
    ''' Each print button down to Button54 differs only in the key it writes; 正 here selects
    ''' PictureBox2.
    ''' </summary>
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        Instance.TextBox11.Text = "正"
        PrintDocument2.Print()
    End Sub

    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        Instance.TextBox11.Text = "側"
        PrintDocument2.Print()
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Instance.TextBox11.Text = "斜"
        PrintDocument2.Print()
    End Sub

    ''' <summary>
    ''' The S keys select PictureBox5 to PictureBox8, in the same 平, 正, 側, 斜 order.
    ''' </summary>
    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        Instance.TextBox11.Text = "S平"
        PrintDocument2.Print()
    End Sub

    Private Sub Button34_Click(sender As System.Object, e As System.EventArgs) Handles Button34.Click
        Instance.TextBox11.Text = "S正"
        PrintDocument2.Print()
    End Sub

    Private Sub Button30_Click(sender As System.Object, e As System.EventArgs) Handles Button30.Click
        Instance.TextBox11.Text = "S側"
        PrintDocument2.Print()
    End Sub

    Private Sub Button29_Click(sender As System.Object, e As System.EventArgs) Handles Button29.Click
        Instance.TextBox11.Text = "S斜"
        PrintDocument2.Print()
    End Sub

    ''' <summary>
    ''' The B keys select PictureBox9 to PictureBox12.
    ''' </summary>
    Private Sub Button35_Click(sender As System.Object, e As System.EventArgs) Handles Button35.Click
        Instance.TextBox11.Text = "B平"
        PrintDocument2.Print()
    End Sub

    Private Sub Button50_Click(sender As System.Object, e As System.EventArgs) Handles Button50.Click
        Instance.TextBox11.Text = "B正"
        PrintDocument2.Print()
    End Sub

    Private Sub Button45_Click(sender As System.Object, e As System.EventArgs) Handles Button45.Click
        Instance.TextBox11.Text = "B側"
        PrintDocument2.Print()
    End Sub

    Private Sub Button46_Click(sender As System.Object, e As System.EventArgs) Handles Button46.Click
        Instance.TextBox11.Text = "B斜"
        PrintDocument2.Print()
    End Sub

    ''' <summary>
    ''' The full-width １ must match the PrintPage comparison character for character; a half-width 1
    ''' would match none of the tests there.
    ''' </summary>
    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click
        Instance.TextBox11.Text = "１平"
        PrintDocument2.Print()
    End Sub

    Private Sub Button41_Click(sender As System.Object, e As System.EventArgs) Handles Button41.Click
        Instance.TextBox11.Text = "１正"
        PrintDocument2.Print()
    End Sub

    Private Sub Button27_Click(sender As System.Object, e As System.EventArgs) Handles Button27.Click
        Instance.TextBox11.Text = "１側"
        PrintDocument2.Print()
    End Sub

    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
        Instance.TextBox11.Text = "１斜"
        PrintDocument2.Print()
    End Sub

    ''' <summary>
    ''' The ２ keys select PictureBox17 to PictureBox20.
    ''' </summary>
    Private Sub Button51_Click(sender As System.Object, e As System.EventArgs) Handles Button51.Click
        Instance.TextBox11.Text = "２平"
        PrintDocument2.Print()
    End Sub

    Private Sub Button58_Click(sender As System.Object, e As System.EventArgs) Handles Button58.Click
        Instance.TextBox11.Text = "２正"
        PrintDocument2.Print()
    End Sub

    Private Sub Button53_Click(sender As System.Object, e As System.EventArgs) Handles Button53.Click
        Instance.TextBox11.Text = "２側"
        PrintDocument2.Print()
    End Sub

    Private Sub Button54_Click(sender As System.Object, e As System.EventArgs) Handles Button54.Click
        Instance.TextBox11.Text = "２斜"
        PrintDocument2.Print()
    End Sub

    ''' <summary>
    ''' Raised by the print system for the page of a Print or preview run; it reads the key left in
    ''' TextBox11 and draws the matching picture box image as the only page.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim printImage As Image

        ' Each If stands alone and compares the whole string, so with distinct keys at most one
        ' branch assigns printImage; e.g. B側 fails the first ten tests and takes
        ' PictureBox11.Image.
        If Instance.TextBox11.Text = "平" Then
            printImage = Instance.PictureBox1.Image
        End If

        If Instance.TextBox11.Text = "正" Then
            printImage = Instance.PictureBox2.Image
        End If

        If Instance.TextBox11.Text = "側" Then
            printImage = Instance.PictureBox3.Image
        End If
        If Instance.TextBox11.Text = "斜" Then
            printImage = Instance.PictureBox4.Image
        End If

        If Instance.TextBox11.Text = "S平" Then
            printImage = Instance.PictureBox5.Image
        End If

        If Instance.TextBox11.Text = "S正" Then
            printImage = Instance.PictureBox6.Image
        End If

        If Instance.TextBox11.Text = "S側" Then
            printImage = Instance.PictureBox7.Image
        End If
        If Instance.TextBox11.Text = "S斜" Then
            printImage = Instance.PictureBox8.Image
        End If

        If Instance.TextBox11.Text = "B平" Then
            printImage = Instance.PictureBox9.Image
        End If

        If Instance.TextBox11.Text = "B正" Then
            printImage = Instance.PictureBox10.Image
        End If

        If Instance.TextBox11.Text = "B側" Then
            printImage = Instance.PictureBox11.Image
        End If
        If Instance.TextBox11.Text = "B斜" Then
            printImage = Instance.PictureBox12.Image
        End If

        ' The １ and ２ tests compare full-width digits, exactly what Button24 to Button54 and
        ' Button70 to Button77 write.
        If Instance.TextBox11.Text = "１平" Then
            printImage = Instance.PictureBox13.Image
        End If

        If Instance.TextBox11.Text = "１正" Then
            printImage = Instance.PictureBox14.Image
        End If

        If Instance.TextBox11.Text = "１側" Then
            printImage = Instance.PictureBox15.Image
        End If
        If Instance.TextBox11.Text = "１斜" Then
            printImage = Instance.PictureBox16.Image
        End If

        If Instance.TextBox11.Text = "２平" Then
            printImage = Instance.PictureBox17.Image
        End If

        If Instance.TextBox11.Text = "２正" Then
            printImage = Instance.PictureBox18.Image
        End If

        If Instance.TextBox11.Text = "２側" Then
            printImage = Instance.PictureBox19.Image
        End If
        If Instance.TextBox11.Text = "２斜" Then
            printImage = Instance.PictureBox20.Image
        End If

        ' The image is scaled into a fixed 364 by 301 rectangle placed 100 units in from the top
        ' and left of the page, in the print Graphics' page units, whatever the bitmap's own size.
        e.Graphics.DrawImage(printImage, New Rectangle(100, 100, 364, 301))
        ' False ends the job after this page, so each print or preview produces exactly one page.
        e.HasMorePages = False
    End Sub
    ''' <summary>
    ''' Preview of 平; like every preview button down to Button77, it writes its key first because
    ''' the dialog raises PrintPage while it builds the preview.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Instance.TextBox11.Text = "平"
        ' Assigning the shared PageSetting on each click keeps every preview on the same page
        ' settings object.
        PrintDocument2.DefaultPageSettings = PageSetting
        ' Binding the document on each click keeps the reused dialog pointed at PrintDocument2.
        PrintPreviewDialog2.Document = PrintDocument2
        ' ShowDialog is modal, so this handler returns only after the preview closes, which also
        ' raises the FormClosed handler below.
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Instance.TextBox11.Text = "正"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Button60 to Button77 cover the remaining keys in the same order as the print buttons, e.g.
    ''' Button65 previews S斜 from PictureBox8.
    ''' </summary>
    Private Sub Button60_Click(sender As System.Object, e As System.EventArgs) Handles Button60.Click
        Instance.TextBox11.Text = "側"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button61_Click(sender As System.Object, e As System.EventArgs) Handles Button61.Click
        Instance.TextBox11.Text = "斜"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub
    Private Sub Button62_Click(sender As System.Object, e As System.EventArgs) Handles Button62.Click
        Instance.TextBox11.Text = "S平"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button63_Click(sender As System.Object, e As System.EventArgs) Handles Button63.Click
        Instance.TextBox11.Text = "S正"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button64_Click(sender As System.Object, e As System.EventArgs) Handles Button64.Click
        Instance.TextBox11.Text = "S側"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button65_Click(sender As System.Object, e As System.EventArgs) Handles Button65.Click
        Instance.TextBox11.Text = "S斜"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub
    Private Sub Button66_Click(sender As System.Object, e As System.EventArgs) Handles Button66.Click
        Instance.TextBox11.Text = "B平"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button67_Click(sender As System.Object, e As System.EventArgs) Handles Button67.Click
        Instance.TextBox11.Text = "B正"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button68_Click(sender As System.Object, e As System.EventArgs) Handles Button68.Click
        Instance.TextBox11.Text = "B側"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button69_Click(sender As System.Object, e As System.EventArgs) Handles Button69.Click
        Instance.TextBox11.Text = "B斜"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub
    Private Sub Button70_Click(sender As System.Object, e As System.EventArgs) Handles Button70.Click
        Instance.TextBox11.Text = "１平"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button71_Click(sender As System.Object, e As System.EventArgs) Handles Button71.Click
        Instance.TextBox11.Text = "１正"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button72_Click(sender As System.Object, e As System.EventArgs) Handles Button72.Click
        Instance.TextBox11.Text = "１側"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button73_Click(sender As System.Object, e As System.EventArgs) Handles Button73.Click
        Instance.TextBox11.Text = "１斜"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub
    Private Sub Button74_Click(sender As System.Object, e As System.EventArgs) Handles Button74.Click
        Instance.TextBox11.Text = "２平"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button75_Click(sender As System.Object, e As System.EventArgs) Handles Button75.Click
        Instance.TextBox11.Text = "２正"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button76_Click(sender As System.Object, e As System.EventArgs) Handles Button76.Click
        Instance.TextBox11.Text = "２側"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    Private Sub Button77_Click(sender As System.Object, e As System.EventArgs) Handles Button77.Click
        Instance.TextBox11.Text = "２斜"
        PrintDocument2.DefaultPageSettings = PageSetting
        PrintPreviewDialog2.Document = PrintDocument2
        PrintPreviewDialog2.ShowDialog()
    End Sub

    ' Mono leaves the preview's print controller on the document, so a later 印刷 would print
    ' nothing; the standard controller sends it to the printer again.
    Private Sub PrintPreviewDialog2_FormClosed(sender As Object, e As FormClosedEventArgs) Handles PrintPreviewDialog2.FormClosed
        PrintDocument2.PrintController = New Printing.StandardPrintController()
    End Sub
    ''' <summary>
    ''' Each copy button places one picture box image on the clipboard, and passing True keeps the
    ''' data there after the program exits; the mapping follows the same groups, e.g. Button31
    ''' copies PictureBox5 and Button52 copies PictureBox20.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Clipboard.SetDataObject(Instance.PictureBox1.Image, True)
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        Clipboard.SetDataObject(Instance.PictureBox2.Image, True)
    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        Clipboard.SetDataObject(Instance.PictureBox3.Image, True)
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Clipboard.SetDataObject(Instance.PictureBox4.Image, True)
    End Sub

    Private Sub Button31_Click(sender As System.Object, e As System.EventArgs) Handles Button31.Click
        Clipboard.SetDataObject(Instance.PictureBox5.Image, True)
    End Sub

    Private Sub Button33_Click(sender As System.Object, e As System.EventArgs) Handles Button33.Click
        Clipboard.SetDataObject(Instance.PictureBox6.Image, True)
    End Sub

    Private Sub Button32_Click(sender As System.Object, e As System.EventArgs) Handles Button32.Click
        Clipboard.SetDataObject(Instance.PictureBox7.Image, True)
    End Sub

    Private Sub Button28_Click(sender As System.Object, e As System.EventArgs) Handles Button28.Click
        Clipboard.SetDataObject(Instance.PictureBox8.Image, True)
    End Sub

    Private Sub Button47_Click(sender As System.Object, e As System.EventArgs) Handles Button47.Click
        Clipboard.SetDataObject(Instance.PictureBox9.Image, True)
    End Sub

    Private Sub Button49_Click(sender As System.Object, e As System.EventArgs) Handles Button49.Click
        Clipboard.SetDataObject(Instance.PictureBox10.Image, True)
    End Sub

    Private Sub Button48_Click(sender As System.Object, e As System.EventArgs) Handles Button48.Click
        Clipboard.SetDataObject(Instance.PictureBox11.Image, True)
    End Sub

    Private Sub Button44_Click(sender As System.Object, e As System.EventArgs) Handles Button44.Click
        Clipboard.SetDataObject(Instance.PictureBox12.Image, True)
    End Sub

    Private Sub Button38_Click(sender As System.Object, e As System.EventArgs) Handles Button38.Click
        Clipboard.SetDataObject(Instance.PictureBox13.Image, True)
    End Sub

    Private Sub Button40_Click(sender As System.Object, e As System.EventArgs) Handles Button40.Click
        Clipboard.SetDataObject(Instance.PictureBox14.Image, True)
    End Sub

    Private Sub Button39_Click(sender As System.Object, e As System.EventArgs) Handles Button39.Click
        Clipboard.SetDataObject(Instance.PictureBox15.Image, True)
    End Sub

    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
        Clipboard.SetDataObject(Instance.PictureBox16.Image, True)
    End Sub

    Private Sub Button55_Click(sender As System.Object, e As System.EventArgs) Handles Button55.Click
        Clipboard.SetDataObject(Instance.PictureBox17.Image, True)
    End Sub

    Private Sub Button57_Click(sender As System.Object, e As System.EventArgs) Handles Button57.Click
        Clipboard.SetDataObject(Instance.PictureBox18.Image, True)
    End Sub

    Private Sub Button56_Click(sender As System.Object, e As System.EventArgs) Handles Button56.Click
        Clipboard.SetDataObject(Instance.PictureBox19.Image, True)
    End Sub

    Private Sub Button52_Click(sender As System.Object, e As System.EventArgs) Handles Button52.Click
        Clipboard.SetDataObject(Instance.PictureBox20.Image, True)
    End Sub

    '座標
    '座標基準
    Function 座標基準() As Double()

        ''''''''図上での変数'''''''''''''''
        Dim ボリューム As Double = 2 '1から3までせいすう
        ' 縮尺 starts at 1 and is multiplied by ボリュームしょうすう, so with these values it stays 1 and the
        ' line factor 図解析図上でライン comes out as ボリューム times 1, which is 2.
        Dim 縮尺 As Double = 1
        Dim ボリュームしょうすう As Double = 1 '1から9までのしょうすう
        縮尺 = ボリュームしょうすう * 縮尺

        '縮尺 v13
        Dim 図解析図上でライン As Double = ボリューム * 縮尺 'v13 拡大率 数字が大きいほど詳細
        ' 拡大率y is the line factor times this width, divided by the number read from
        ' 設計基本諸元設計.TextBox4; with the factor 2 and TextBox4 holding 100, 拡大率y = 2 * 50 / 100 = 1.
        Dim 実際に図面で書きたい大きさ As Double = 50 '実際に書きたい幅mm
        ' The TextBox4 text is converted to Double on assignment, so non-numeric text throws
        ' InvalidCastException, and 0 gives Infinity through Double division.
        Dim 取得しためっこxtbox4 As Double

        Dim 拡大率y As Double
        ' 拡大率x only holds the local's earlier value while TextBox4 is read and hands it back
        ' afterwards; it is not placed in the returned array.
        Dim 拡大率x As Double

        拡大率x = 取得しためっこxtbox4
        取得しためっこxtbox4 = 設計基本諸元設計.TextBox4.Text
        拡大率y = 図解析図上でライン * 実際に図面で書きたい大きさ / 取得しためっこxtbox4
        取得しためっこxtbox4 = 拡大率x

        'ラジアンへの変更
        Dim 取得したvol8 As Double
        ' The 設定表示設定 texts are converted to Double on assignment, so a blank or non-numeric entry
        ' throws InvalidCastException before any angle is computed.
        Dim 取得したvol13 As Double
        Dim 取得したvol9 As Double
        ' Each angle is read in degrees and multiplied by 1.57079 / 90, about π / 180, to give
        ' radians; e.g. 45 gives 0.785395.
        Dim 図上の傾きA As Double

        取得したvol8 = 設定表示設定.TextBox8.Text
        取得したvol13 = 設定表示設定.TextBox13.Text

        図上の傾きA = 1.57079 * 取得したvol8 / 90
        ' The S angle takes the opposite sign, so TextBox13 holding 30 gives about -0.5236.
        Dim 図上の傾きS As Double = -1.57079 * 取得したvol13 / 90

        'Bねじの計算
        取得したvol9 = 設定表示設定.TextBox9.Text
        ' The B angle uses the same positive conversion as A, from TextBox9.
        Dim 図上の傾きB As Double = 1.57079 * 取得したvol9 / 90

        '実際の座標の計算
        Dim 実座標１Aねじ As Double = 80 * 図解析図上でライン
        ' The second A position is the first plus another 80 steps, so with the line factor 2 they
        ' are 160 and 320.
        Dim 実座標２Aねじ As Double = 実座標１Aねじ + 80 * 図解析図上でライン

        ' The S positions are computed the same way as the A positions and are equal to them, 160
        ' and 320 for the same factor.
        Dim 実座標１Sねじ As Double = 80 * 図解析図上でライン
        Dim 実座標２Sねじ As Double = 実座標１Sねじ + 80 * 図解析図上でライン

        ''''''''''''''''''''''''''''''''''''''''取得する項目'''''''''''''''''''''''''''''''''''''''''

        '座標基準===>各項目の１から入る
        Dim 座標値(60) As Double

        座標値(25) = ボリューム
        座標値(2) = ボリュームしょうすう
        座標値(1) = 拡大率y
        座標値(18) = 図上の傾きA ' '補正したいら傾きA
        座標値(19) = 図上の傾きS
        座標値(21) = 図上の傾きB
        座標値(26) = 実座標１Aねじ
        座標値(27) = 実座標２Aねじ

        座標値(28) = 実座標１Sねじ
        座標値(29) = 実座標２Sねじ

        ' 座標値(60) holds 61 Doubles, indexes 0 to 60; only indexes 1, 2, 18, 19, 21 and 25 to 29
        ' are filled and every other slot stays 0, so callers must read the fixed positions set
        ' above. A new array is built on each call.
        Return 座標値
    End Function

    ''' <summary>
    ''' Shows the form before each of the four drawing calls and runs them in a fixed order:
    ''' DrawCoordinateAxes, DrawCoordinateDiagrams, DrawAxes, then 基準点.
    ''' </summary>
    Sub 座標コントロール()

        ' Going through Instance rebuilds the form and its blank canvases first if it had been
        ' closed, so the drawing calls below run against a live form.
        Instance.Show()
        Instance.DrawCoordinateAxes() 'Aねじの座標
        Instance.Show()
        Instance.DrawCoordinateDiagrams() 'Sねじの座標
        Instance.Show()
        Instance.DrawAxes() '補正座標
        Instance.Show()
        Instance.基準点()

    End Sub

End Class
