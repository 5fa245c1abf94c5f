Public Class 図特性図

    ''' <summary>
    ''' Shared single window; every caller goes through Instance, so all handlers act on the same
    ''' form. The default instance (My.Forms.図特性図) is the same object.
    ''' </summary>
    Private Shared _instance As 図特性図

    ''' <summary>
    ''' Returns the live window, creating and showing it when none exists or the previous one was
    ''' closed and disposed.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As 図特性図
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.図特性図
                ' The new window opens inside MDIParent1.
                _instance.MdiParent = My.Forms.MDIParent1

                ' The number is joined to the title, giving "図特性図 15".
                Dim 図特性図のバージョン As Single = 15
                _instance.Text = "図特性図 " & 図特性図のバージョン
                _instance.Show()

                ' As on 図解析図, a recreated window gets fresh canvases of each PictureBox's size.
                Dim canvas1 As New Bitmap(_instance.PictureBox1.Width, _instance.PictureBox1.Height)
                _instance.PictureBox1.Image = canvas1
                Dim canvas2 As New Bitmap(_instance.PictureBox2.Width, _instance.PictureBox2.Height)
                _instance.PictureBox2.Image = canvas2
                Dim canvas3 As New Bitmap(_instance.PictureBox3.Width, _instance.PictureBox3.Height)
                _instance.PictureBox3.Image = canvas3
                Dim canvas4 As New Bitmap(_instance.PictureBox4.Width, _instance.PictureBox4.Height)
                _instance.PictureBox4.Image = canvas4
            End If
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Buttons of the upper left: next analysis drawing, home, and the 特性図 tab of the help.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        図解析図.Instance.Show()       '解析図
        図解析図.Instance.BringToFront()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ホーム.Instance.Show()         'ホーム
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        図取説.Instance.Show()         '取り説明図 特性図
        図取説.Instance.TabControl1.SelectedTab = 図取説.Instance.TabPage6
        図取説.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Print buttons write the view number (1 平面, 2 正面, 3 右側面, 4 斜視) into TextBox4 and print
    ''' straight away; preview buttons do the same through the preview dialog. 解析切り下げ sets
    ''' TextBox4 to 1 when it starts.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Instance.TextBox4.Text = "1"
        PrintDocument1.Print()
    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        Instance.TextBox4.Text = "2"
        PrintDocument1.Print()
    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Instance.TextBox4.Text = "3"
        PrintDocument1.Print()
    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        Instance.TextBox4.Text = "4"
        PrintDocument1.Print()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Instance.TextBox4.Text = "1"
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        Instance.TextBox4.Text = "2"
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Instance.TextBox4.Text = "3"
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        Instance.TextBox4.Text = "4"
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ' Mono leaves the preview's print controller on the document, so a later 印刷 would print
    ' nothing; the standard controller sends it to the printer again.
    Private Sub PrintPreviewDialog1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles PrintPreviewDialog1.FormClosed
        PrintDocument1.PrintController = New Printing.StandardPrintController()
    End Sub

    ''' <summary>
    ''' Draws the view named in TextBox4 into the same 364 x 301 box at (100, 100) as 図解析図.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim printImage As Image = Instance.PictureBox1.Image
        If Instance.TextBox4.Text = "2" Then
            printImage = Instance.PictureBox2.Image
        End If
        If Instance.TextBox4.Text = "3" Then
            printImage = Instance.PictureBox3.Image
        End If
        If Instance.TextBox4.Text = "4" Then
            printImage = Instance.PictureBox4.Image
        End If
        e.Graphics.DrawImage(printImage, New Rectangle(100, 100, 364, 301))
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Copy buttons put the canvas of one view on the clipboard.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Clipboard.SetDataObject(Instance.PictureBox1.Image, True)
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Clipboard.SetDataObject(Instance.PictureBox2.Image, True)
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        Clipboard.SetDataObject(Instance.PictureBox3.Image, True)
    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        Clipboard.SetDataObject(Instance.PictureBox4.Image, True)
    End Sub

    '座標基準
    ''' <summary>
    ''' Same slots as 図解析図.座標基準: 25 ボリューム (the origin of every view sits 80 * ボリューム
    ''' pixels from the top-left corner), 1 pixels per chart unit, 18/19/21 the view angles of the
    ''' oblique view from 設定表示設定. The chart's units are its own (X profile shift, Y tooth count
    ''' and Z undercut index as 解析切り下げ maps them, about -1 to 1), so the scale does not depend on
    ''' the design.
    ''' </summary>
    Function 座標基準() As Double()

        Dim ボリューム As Double = 2
        ' 100 pixels per chart unit at magnification 1.
        Dim 拡大率y As Double = 50 * ボリューム

        Dim 取得したvol8 As Double = 設定表示設定.Instance.TextBox8.Text
        Dim 取得したvol13 As Double = 設定表示設定.Instance.TextBox13.Text
        Dim 取得したvol9 As Double = 設定表示設定.Instance.TextBox9.Text

        Dim 座標値(60) As Double
        座標値(25) = ボリューム
        座標値(1) = 拡大率y
        座標値(18) = 1.57079 * 取得したvol8 / 90
        座標値(19) = -1.57079 * 取得したvol13 / 90
        座標値(21) = 1.57079 * 取得したvol9 / 90
        Return 座標値
    End Function

    ''' <summary>
    ''' Projects a chart point to pixels in the four views: 0 平面 (X right, Y up), 1 正面 (X right,
    ''' Z up), 2 右側面 (Y right, Z up), 3 斜視 (turned by Ttha about X, then tha and sthg as on
    ''' 図解析図). emy is pixels per unit with the magnification applied.
    ''' </summary>
    Private Function 座標(ByVal X1 As Double, ByVal Y1 As Double, ByVal Z1 As Double) As PointF()
        Dim X() As Double = 座標基準()
        Dim L As Double = X(25)
        Dim emy As Double = X(1) * CDbl(Instance.TextBox5.Text)
        Dim tha As Double = X(18)
        Dim sthg As Double = X(19)
        Dim Ttha As Double = X(21)
        Dim so As Double = L * 80

        Dim ys As Double = Y1 * Math.Cos(Ttha) - Z1 * Math.Sin(Ttha)
        Dim zs As Double = Y1 * Math.Sin(Ttha) + Z1 * Math.Cos(Ttha)
        Dim dx As Double = X1 * Math.Sin(tha) + ys * Math.Cos(tha)
        Dim dy As Double = (X1 * Math.Cos(tha) - ys * Math.Sin(tha)) * Math.Sin(sthg) + zs * Math.Cos(sthg)

        Dim p(3) As PointF
        p(0) = New PointF(CSng(so + emy * X1), CSng(so - emy * ys))
        p(1) = New PointF(CSng(so + emy * X1), CSng(so - emy * zs))
        p(2) = New PointF(CSng(so + emy * ys), CSng(so - emy * zs))
        p(3) = New PointF(CSng(so + emy * dx), CSng(so - emy * dy))
        Return p
    End Function

    ''' <summary>
    ''' Draws the X, Y and Z axes, one chart unit each way from the origin, into the four views and
    ''' names their positive ends. Drawing adds to the existing pictures; ホーム clears them.
    ''' </summary>
    Sub 座標コントロール()
        Instance.Show()
        Dim g(3) As Graphics
        g(0) = Graphics.FromImage(Instance.PictureBox1.Image)
        g(1) = Graphics.FromImage(Instance.PictureBox2.Image)
        g(2) = Graphics.FromImage(Instance.PictureBox3.Image)
        g(3) = Graphics.FromImage(Instance.PictureBox4.Image)
        Dim fnt As New Font("ＭＳ Ｐゴシック", 8)

        Dim 軸名() As String = {"X", "Y", "Z"}
        ' The three axes in each view: 平面 X and Y, 正面 X and Z, 右側面 Y and Z, 斜視 all three.
        Dim 表示軸(,) As Boolean = {{True, True, False}, {True, False, True}, {False, True, True}, {True, True, True}}
        For i As Integer = 0 To 2
            Dim a1(2), a2(2) As Double
            a1(i) = -1
            a2(i) = 1
            Dim p1() As PointF = 座標(a1(0), a1(1), a1(2))
            Dim p2() As PointF = 座標(a2(0), a2(1), a2(2))
            For v As Integer = 0 To 3
                If 表示軸(v, i) Then
                    g(v).DrawLine(Pens.Black, p1(v), p2(v))
                    g(v).DrawString(軸名(i), fnt, Brushes.Black, p2(v))
                End If
            Next
        Next
        Dim p0() As PointF = 座標(0, 0, 0)
        For v As Integer = 0 To 3
            g(v).DrawString("O", fnt, Brushes.Black, p0(v))
            g(v).Dispose()
        Next
        fnt.Dispose()
    End Sub

    '線画
    ''' <summary>
    ''' Draws the segment from point (0, 1, 2) to point (3, 4, 5) into all four views. Slot 7 picks
    ''' the pen as on 図解析図: 0 black, 1 blue, 2 green, 3 cyan, 4 red, 5 magenta, else black.
    ''' </summary>
    Public Sub 線画(ByVal XSEN() As Double)
        Dim p1() As PointF = 座標(XSEN(0), XSEN(1), XSEN(2))
        Dim p2() As PointF = 座標(XSEN(3), XSEN(4), XSEN(5))
        Dim C_N As Single = XSEN(7)

        Dim pn As Pen = Pens.Black
        Select Case C_N
            Case 1
                pn = Pens.Blue
            Case 2
                pn = Pens.Green
            Case 3
                pn = Pens.Cyan
            Case 4
                pn = Pens.Red
            Case 5
                pn = Pens.Magenta
        End Select

        Dim g1 As Graphics = Graphics.FromImage(Instance.PictureBox1.Image)
        Dim g2 As Graphics = Graphics.FromImage(Instance.PictureBox2.Image)
        Dim g3 As Graphics = Graphics.FromImage(Instance.PictureBox3.Image)
        Dim g4 As Graphics = Graphics.FromImage(Instance.PictureBox4.Image)
        g1.DrawLine(pn, p1(0), p2(0))
        g2.DrawLine(pn, p1(1), p2(1))
        g3.DrawLine(pn, p1(2), p2(2))
        g4.DrawLine(pn, p1(3), p2(3))
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        g4.Dispose()
    End Sub

    '円
    ''' <summary>
    ''' Draws a circle round the point (0, 1, 2) in all four views. As on 図解析図, the radius is
    ''' slot 3 times ボリューム pixels when slot 10 is 1, else slot 3 chart units.
    ''' </summary>
    Sub 円(ByVal XEN() As Double)
        Dim p() As PointF = 座標(XEN(0), XEN(1), XEN(2))
        Dim theta As Double = XEN(3)
        Dim gzx As Double = XEN(10)

        Dim CYL() As Double = 座標基準()
        Dim hankei As Double
        If gzx = 1 Then
            hankei = CYL(25)
        Else
            hankei = CYL(1) * CDbl(Instance.TextBox5.Text)
        End If
        Dim r As Single = CSng(hankei * theta)

        Dim g1 As Graphics = Graphics.FromImage(Instance.PictureBox1.Image)
        Dim g2 As Graphics = Graphics.FromImage(Instance.PictureBox2.Image)
        Dim g3 As Graphics = Graphics.FromImage(Instance.PictureBox3.Image)
        Dim g4 As Graphics = Graphics.FromImage(Instance.PictureBox4.Image)
        g1.DrawEllipse(Pens.Black, p(0).X - r, p(0).Y - r, 2 * r, 2 * r)
        g2.DrawEllipse(Pens.Black, p(1).X - r, p(1).Y - r, 2 * r, 2 * r)
        g3.DrawEllipse(Pens.Black, p(2).X - r, p(2).Y - r, 2 * r, 2 * r)
        g4.DrawEllipse(Pens.Black, p(3).X - r, p(3).Y - r, 2 * r, 2 * r)
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
        g4.Dispose()
    End Sub

    '文字
    ''' <summary>
    ''' Writes the text in slot 3 at the point (0, 1, 2), ボリューム pixels below it. Slot 4 picks
    ''' the view as on 図解析図: 0 every view, 1 平面, 2 正面, 3 右側面; 斜視 only with 0.
    ''' </summary>
    Public Sub 文字(ByVal XMOJI() As Object)
        Dim p() As PointF = 座標(XMOJI(0), XMOJI(1), XMOJI(2))
        Dim zuhyou As String = XMOJI(3)
        Dim XMOJI1 As Double = XMOJI(4)
        Dim 実寸スケール As Single = 座標基準()(25)
        Dim MojiFont As New Font("ＭＳ Ｐゴシック", 8)

        Dim pic() As PictureBox = {Instance.PictureBox1, Instance.PictureBox2, Instance.PictureBox3, Instance.PictureBox4}
        For v As Integer = 0 To 3
            If XMOJI1 = 0 Or (v < 3 And XMOJI1 = v + 1) Then
                Dim g As Graphics = Graphics.FromImage(pic(v).Image)
                g.DrawString(zuhyou, MojiFont, Brushes.Black, p(v).X, p(v).Y + 実寸スケール)
                g.Dispose()
            End If
        Next
        MojiFont.Dispose()
    End Sub

End Class
