' Backs an MDI child form that holds three texts, in TextBox77, TextBox78 and TextBox76, tagged 図,
' 元 and 量. The form can save all three to one text file, copy any one to the clipboard, print it,
' or show it in a print preview. Every handler reaches the controls through the shared Instance
' property, which recreates and shows the form when it is missing or disposed. Printing loads the
' chosen text into StrPrint, records its tag in TextBox51, and lets PrintDocument4_PrintPage
' consume StrPrint page by page. After the last page, that handler reloads StrPrint from the box
' the tag names, so the same document can be rendered again.
Imports System.IO
Imports System.Text
Imports Microsoft.Win32.Registry
Imports System.Drawing.Printing

Partial Public Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents TextBox77 As TextBox
    Friend WithEvents TextBox78 As TextBox
    Friend WithEvents PrintDocument4 As Printing.PrintDocument
    Friend WithEvents TextBox51 As TextBox
    Friend WithEvents PrintPreviewDialog4 As PrintPreviewDialog
    Friend WithEvents Label263 As Label
    Friend WithEvents Label264 As Label
    Friend WithEvents Panel67 As Panel
    Friend WithEvents Label291 As Label
    Friend WithEvents Label294 As Label
    Friend WithEvents Label295 As Label
    Friend WithEvents Label296 As Label
    Friend WithEvents Label297 As Label
    Friend WithEvents Label299 As Label
    Friend WithEvents Label300 As Label
    Friend WithEvents Label303 As Label
    Friend WithEvents Label304 As Label
    Friend WithEvents Label305 As Label
    Friend WithEvents Label306 As Label
    Friend WithEvents Label307 As Label
    Friend WithEvents Label308 As Label
    Friend WithEvents Label309 As Label
    Friend WithEvents Label310 As Label
    Friend WithEvents Label319 As Label
    Friend WithEvents Label320 As Label
    Friend WithEvents Label321 As Label
    Friend WithEvents Label283 As Label
    Friend WithEvents Label284 As Label
    Friend WithEvents Label285 As Label
    Friend WithEvents Label286 As Label
    Friend WithEvents Label287 As Label
    Friend WithEvents Label288 As Label
    Friend WithEvents Label289 As Label
    Friend WithEvents Label290 As Label
    Friend WithEvents Label322 As Label
    Friend WithEvents Panel68 As Panel
    Friend WithEvents Label323 As Label
    Friend WithEvents Label324 As Label
    Friend WithEvents Label325 As Label
    Friend WithEvents Label326 As Label
    Friend WithEvents Label327 As Label
    Friend WithEvents Label328 As Label
    Friend WithEvents Label329 As Label
    Friend WithEvents Label330 As Label
    Friend WithEvents Label331 As Label
    Friend WithEvents Label332 As Label
    Friend WithEvents Label333 As Label
    Friend WithEvents Label334 As Label
    Friend WithEvents Label335 As Label
    Friend WithEvents Label336 As Label
    Friend WithEvents Label337 As Label
    Friend WithEvents Label338 As Label
    Friend WithEvents Label339 As Label
    Friend WithEvents Label311 As Label
    Friend WithEvents Label312 As Label
    Friend WithEvents Label313 As Label
    Friend WithEvents Label314 As Label
    Friend WithEvents Label315 As Label
    Friend WithEvents Label316 As Label
    Friend WithEvents Label317 As Label
    Friend WithEvents Label318 As Label

    ''' <summary>
    ''' Form handed out by Instance; it is replaced whenever it is Nothing or disposed.
    ''' </summary>
    Private Shared _instance As 設計諸元設計
    ''' <summary>
    ''' Text still waiting to be printed; PrintPage cuts each drawn page off its front, so it must
    ''' be loaded before Print or a preview starts.
    ''' </summary>
    Private StrPrint As String
    ''' <summary>
    ''' One PageSettings object reused by every preview, so all three texts are previewed with the
    ''' same page setup.
    ''' </summary>
    Private PageSetting As New System.Drawing.Printing.PageSettings   'ページ設定項目(1)

    Public Sub New()
        'デザイナでフォームを作成する場合、この呼び出しは 
        '省略できません
        InitializeComponent()
    End Sub

    Public Shared ReadOnly Property Instance() As 設計諸元設計
        Get
            ' A closed MDI child is disposed, so this check makes the next access build and show a
            ' fresh form instead of returning the closed one.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.設計諸元設計
                _instance.MdiParent = MDIParent1
                ' Concatenated as a number, so the caption ends in 21.
                Dim On_edition As Single = 21

                _instance.Text = "設計諸元設計 " & On_edition
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property
    '実行ファイルのあるフォルダを返す
    Public Shared Function GetExeAppPath() As String
        Dim samp As Reflection.Assembly = Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly can return Nothing; the empty string then makes callers build a path
        ' with no folder in front.
        If samp Is Nothing Then
            Return ""
        Else
            Return IO.Path.GetDirectoryName(samp.Location)
        End If
    End Function

    ''' <summary>
    ''' The home form is brought forward while this form stays open.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click     '保存
        Dim path_Folder As String
        Dim obj As New SaveFileDialog()

        ' The dialog opens in the User\設計諸量 folder beside the executable.
        path_Folder = GetExeAppPath() & "\User\設計諸量"

        obj.InitialDirectory = path_Folder

        obj.Filter =
            "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

        'ダイアログを表示する
        If obj.ShowDialog(Me) = DialogResult.OK Then

            Dim path = obj.FileName
            ' False overwrites any existing file; the text is written in the platform default
            ' encoding.
            Dim writer As New StreamWriter(path, False, System.Text.Encoding.Default)
            ' The file holds the texts in the order 図, 元, 量; a box with several lines writes all
            ' of them, so the file has three lines only when each box holds one line.
            writer.WriteLine(設計諸元設計.Instance.TextBox77.Text)             'テキスト書き込み
            writer.WriteLine(設計諸元設計.Instance.TextBox78.Text)                        'テキスト書き込み
            writer.WriteLine(設計諸元設計.Instance.TextBox76.Text)                        'テキスト書き込み
            writer.Close()
        End If

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' TextBox51 carries the tag that PrintPage later uses to refill StrPrint; since it is set
        ' just above, only the 図 test matches and StrPrint takes TextBox77.
        Instance.TextBox51.Text = "図"

        If Instance.TextBox51.Text = "図" Then StrPrint = Instance.TextBox77.Text
        If Instance.TextBox51.Text = "元" Then StrPrint = Instance.TextBox78.Text
        If Instance.TextBox51.Text = "量" Then StrPrint = Instance.TextBox76.Text

        ' Print raises PrintPage once per page until a page sets HasMorePages to False.
        PrintDocument4.Print()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Same steps as the 図 button, with TextBox78 as the source.
        Instance.TextBox51.Text = "元"

        If Instance.TextBox51.Text = "図" Then StrPrint = Instance.TextBox77.Text
        If Instance.TextBox51.Text = "元" Then StrPrint = Instance.TextBox78.Text
        If Instance.TextBox51.Text = "量" Then StrPrint = Instance.TextBox76.Text

        PrintDocument4.Print()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Same steps as the 図 button, with TextBox76 as the source.
        Instance.TextBox51.Text = "量"

        If Instance.TextBox51.Text = "図" Then StrPrint = Instance.TextBox77.Text
        If Instance.TextBox51.Text = "元" Then StrPrint = Instance.TextBox78.Text
        If Instance.TextBox51.Text = "量" Then StrPrint = Instance.TextBox76.Text

        PrintDocument4.Print()
    End Sub


    Private Sub PrintDocument4_PrintPage _
   (ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument4.PrintPage

        Dim fn As New Font("MS UI Gothic", 11)
        Dim RectF As RectangleF = New RectangleF( _
            e.MarginBounds.Left, e.MarginBounds.Top, _
            e.MarginBounds.Width, e.MarginBounds.Height)
        ' The measuring area is one font line shorter than RectF, which leaves slack so every
        ' character counted as fitting is drawn inside the full rectangle.
        Dim SizeF As SizeF = New SizeF( _
            e.MarginBounds.Width, _
            e.MarginBounds.Height - fn.GetHeight(e.Graphics))
        Dim sf As StringFormat


        Dim nChars As Integer
        Dim nLines As Integer
        ' nChars receives how many characters of StrPrint fit on the page. For example, 5000
        ' characters with 1800 fitting draws 1800 now, keeps the other 3200 and asks for another
        ' page. An empty StrPrint gives 0 and ends the job after one blank page.
        e.Graphics.MeasureString(StrPrint, fn, SizeF, sf, nChars, nLines)

        Dim str1 As String = StrPrint.Substring(0, nChars)
        e.Graphics.DrawString(str1, fn, Brushes.Black, RectF, sf)

        ' Only the undrawn rest is kept, so each page starts where the previous one stopped.
        If nChars < StrPrint.Length Then
            StrPrint = StrPrint.Substring(nChars)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Rendering consumes StrPrint; refilling it from the box that TextBox51 names lets the
            ' preview's print button or a repeat print start from the full text.
            If Instance.TextBox51.Text = "図" Then StrPrint = Instance.TextBox77.Text
            If Instance.TextBox51.Text = "元" Then StrPrint = Instance.TextBox78.Text
            If Instance.TextBox51.Text = "量" Then StrPrint = Instance.TextBox76.Text
        End If


    End Sub

    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click
        Instance.TextBox51.Text = "図"

        ' The shared page setup is applied before the preview lays out its pages.
        PrintDocument4.DefaultPageSettings = PageSetting

        ' Must be loaded before ShowDialog, because the preview renders its pages through
        ' PrintPage when it opens.
        StrPrint = Instance.TextBox77.Text

        PrintPreviewDialog4.Document = PrintDocument4
        'プレビューダイアログを表示する
        PrintPreviewDialog4.ShowDialog()

    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Same preview steps as the 図 button, with TextBox78 as the source.
        Instance.TextBox51.Text = "元"

        PrintDocument4.DefaultPageSettings = PageSetting

        StrPrint = Instance.TextBox78.Text

        PrintPreviewDialog4.Document = PrintDocument4
        'プレビューダイアログを表示する
        PrintPreviewDialog4.ShowDialog()

    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Same preview steps as the 図 button, with TextBox76 as the source.
        Instance.TextBox51.Text = "量"

        PrintDocument4.DefaultPageSettings = PageSetting

        StrPrint = Instance.TextBox76.Text

        PrintPreviewDialog4.Document = PrintDocument4
        'プレビューダイアログを表示する
        PrintPreviewDialog4.ShowDialog()

    End Sub

    ' Mono leaves the preview's print controller on the document, so a later 印刷 would print
    ' nothing; the standard controller sends it to the printer again.
    Private Sub PrintPreviewDialog4_FormClosed(sender As Object, e As FormClosedEventArgs) Handles PrintPreviewDialog4.FormClosed
        PrintDocument4.PrintController = New Printing.StandardPrintController()
    End Sub

    ''' <summary>
    ''' Passing True keeps the copied text on the clipboard after the application exits; the 元 and 量
    ''' buttons below do the same for their own boxes.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        '図クリップボードコピー
        Clipboard.SetDataObject(Instance.TextBox77.Text, True)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        '元クリップボードコピー
        Clipboard.SetDataObject(Instance.TextBox78.Text, True)

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        '量クリップボードコピー
        Clipboard.SetDataObject(Instance.TextBox76.Text, True)

    End Sub
End Class
