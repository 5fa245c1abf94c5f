Imports System.IO
Imports System.Text

Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This form is a Windows Forms MDI child for worm-gear basic dimension design. On load it
    ''' fills a guide text box and a picture. Its buttons convert between threads, ratio and gear
    ''' teeth, and between a reference-face inclination and a lead angle. Other buttons swap or zero
    ''' paired value boxes, and some save, print, preview or copy the sheet text held in TextBox77.
    ''' The shared Instance property keeps one live form, and every text box is reached through
    ''' Instance rather than Me. Printing passes state through StrPrint: Button16 or Button74 load
    ''' the full sheet, and each PrintPage call draws what fits and keeps the rest for the next
    ''' page.
    ''' </summary>
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Panel30 As System.Windows.Forms.Panel
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents ButtonAS As System.Windows.Forms.Button
    Friend WithEvents Label124 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both Button16 and Button74 drive this one document, so its PrintPage handler and the
    ''' StrPrint field serve both printing and preview.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog

    ''' <summary>
    ''' Holds the form returned by Instance. It is replaced only when it is Nothing or has been
    ''' disposed.
    ''' </summary>
    Private Shared _instance As 設計基本諸元設計
    ''' <summary>
    ''' Holds the text still waiting to be printed. Button16 and Button74 fill it with the whole
    ''' sheet, PrintPage shortens it page by page, and PrintPage refills it after the last page.
    ''' </summary>
    Private StrPrint As String
    ''' <summary>
    ''' Only Button74 assigns this to the document. A print from Button16 made before any preview
    ''' uses the document's own default page settings instead.
    ''' </summary>
    Private PageSetting As New System.Drawing.Printing.PageSettings   'ページ設定項目(1)

    ''' <summary>
    ''' InitializeComponent creates and lays out the controls declared above, so no control may be
    ''' used before it runs.
    ''' </summary>
    Public Sub New()
        'デザイナでフォームを作成する場合、この呼び出しは 
        '省略できません
        InitializeComponent()
    End Sub

    ' 使用する時にインスタンスを生成する（遅延生成）
    ' 生成自体は最初の一度のみ
    Public Shared ReadOnly Property Instance As 設計基本諸元設計
        Get
            ' A closed MDI child is disposed, so a new form is created then. Show runs only on
            ' creation, and callers bring an existing form forward themselves.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                ' _instance is set before Show is called. The Load handler runs inside Show and
                ' calls Instance itself, so it then gets this same form back instead of starting a
                ' second creation.
                _instance = My.Forms.設計基本諸元設計
                _instance.MdiParent = MDIParent1    'MDI枠内に変更する設定
                ' The number is turned into text and appended to the title after a space, giving
                ' the form name followed by " 19".
                Dim i As Single
                i = 19
                _instance.Text = "設計基本諸元設計 " & i
                _instance.Show()
            End If
            ' Once a live form exists, later reads return it unchanged and do not show or activate
            ' it.
            Return _instance
        End Get
    End Property

    ''' <summary>
    ''' Load and Button38 both build their resource and user folders from this path.
    ''' </summary>
    Public Shared Function GetExeAppPath() As String
        'exeのあるフォルダを取得する
        'EntryAssemblyからファイル名を抜いたものがパス
        'EntryAssemblyはNothingを返すことがある
        Dim asm As System.Reflection.Assembly =
            System.Reflection.Assembly.GetEntryAssembly()
        ' GetEntryAssembly can return Nothing, e.g. when called from unmanaged code. The empty
        ' path then makes the later "/System/..." and "\User\..." paths resolve from the current
        ' drive root.
        If asm Is Nothing Then
            Return ""
        Else
            ' Location is the full path of the entry executable, and GetDirectoryName removes the
            ' file name. For example, a path like X\prog.exe gives X.
            Return System.IO.Path.GetDirectoryName(asm.Location)
        End If
    End Function


    ''' <summary>
    ''' The handler builds the guide text and picture, writing through Instance. Because Instance
    ''' assigns _instance before calling Show, both name this same form during creation.
    ''' </summary>
    Private Sub 設計基本諸元設計_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Plain assignment replaces any earlier content, so only this first line starts fresh and
        ' the += lines after it append. If the form is loaded again, the guide text is not
        ' duplicated.
        Instance.TextBox45.Text = vbCrLf
        Instance.TextBox45.Text += vbCrLf & "　－概要－　　"
        Instance.TextBox45.Text += vbCrLf

        ' Each guide line is placed after a line break, with an empty line between entries, so the
        ' overview heading and the two guide items appear as separated paragraphs.
        Instance.TextBox45.Text += vbCrLf & "　　　【□】設計は取説等を参考に基本諸元設計プロセスに従って進めます．"
        Instance.TextBox45.Text += vbCrLf
        Instance.TextBox45.Text += vbCrLf & "　　　【★】ここではさらに詳しい基本諸元Ⅰ，Ⅱの設計方法を示します．"
        Instance.TextBox45.Text += vbCrLf

        'ファイルを読み込む
        Dim f As String = GetExeAppPath() & "/System/画像/基本諸元設計(方法)/概要.png"
        ' Image.FromFile keeps the PNG file open while the image is in use, and throws if the file
        ' is missing.
        Dim img = Image.FromFile(f)
        ' The picture box shows the image as it is. An earlier image in the box is simply
        ' replaced.
        Instance.PictureBox2.Image = img

    End Sub
    ''' <summary>
    ''' This handler and the three after it (Button43, Button31, ButtonAS) behave the same. Show
    ''' alone does not raise a form that is already open, so BringToFront is also called to put the
    ''' home form on top.
    ''' </summary>
    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click

        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click

        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click

        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    Private Sub ButtonAS_Click(sender As Object, e As EventArgs) Handles ButtonAS.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()

    End Sub

    ''' <summary>
    ''' Reading 設計各種.Instance creates and shows that form first if it is needed, so its 各種設計コントロール
    ''' method is called on a live form.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        設計各種.Instance.Show()
        設計各種.Instance.BringToFront()
        設計各種.Instance.各種設計コントロール()

    End Sub

    'ウォーム２歯数
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' N1 is the thread count and m1 is the ratio, both read from input boxes, and N is the
        ' tooth result written to TextBox19.
        Dim N1, m1, N As Double

        ' Each input is checked in turn. The first bad one is cleared, the caution window is
        ' shown, and nothing is computed.
        If Double.TryParse(Instance.TextBox3.Text, N1) Then
        Else
            ' When TryParse fails it leaves N1 at 0. Only the bad box is cleared, and the ratio
            ' box is not touched.
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "ウォーム条数を半角の数値で入力してください．"
            ' The caution window's label is set after Show, but it is the same window instance, so
            ' the message appears in it.
            Exit Sub
        End If

        If Double.TryParse(Instance.TextBox5.Text, m1) Then
        Else
            Instance.TextBox5.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "回転比を半角の数値で入力してください．"
            Exit Sub
        End If
        ' Teeth = ratio × threads, e.g. ratio 20 with 2 threads gives 40. The result is not
        ' rounded, so a fractional ratio gives a fractional tooth count.
        N = m1 * N1
        ' The Double is converted to text in the current culture, so 40 is shown as "40". That
        ' text is what Button4 reads back.
        Instance.TextBox19.Text = N
    End Sub
    'ギヤ回転比
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' This is the inverse of Button11. It reads the thread count from TextBox3 and the tooth
        ' count from TextBox19, which is Button11's output box, and writes the ratio to TextBox5,
        ' which is Button11's input.
        Dim N1, m1, N As Double

        If Double.TryParse(Instance.TextBox3.Text, N1) Then
        Else
            Instance.TextBox3.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "ウォーム条数を半角の数値で入力してください．"
            Exit Sub
        End If

        ' An empty tooth box fails here, so Button11 has to be run, or a value typed, before the
        ' ratio can be recomputed.
        If Double.TryParse(Instance.TextBox19.Text, N) Then
        Else
            Instance.TextBox19.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "歯車２歯数を半角の数値で入力してください．"
            Exit Sub
        End If
        ' Ratio = teeth ÷ threads, e.g. 40 ÷ 2 = 20. Double division does not throw: 0 threads
        ' gives Infinity, or NaN when teeth is also 0, and that text is written to the box.
        m1 = N / N1
        ' The ratio is written without rounding. For example, 41 teeth with 2 threads gives 20.5.
        Instance.TextBox5.Text = m1
    End Sub
    'リード角
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click

        ' B is the inclination read from TextBox6, B1 holds the working and final lead angle, and
        ' d is the rounding scale.
        Dim B, B1, d As Double

        If Double.TryParse(Instance.TextBox6.Text, B) Then
        Else
            Instance.TextBox6.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "設計基準面の傾きを半角の数値で入力してください．"
            Exit Sub
        End If
        ' Lead angle is the complement of the reference-face inclination, rounded to 3 decimals.
        ' Only a fraction strictly above 0.5 rounds up, so an exact half is dropped. Example:
        ' 30.1234 gives 59.8766, then 59876.6, then 59877, shown as 59.877.
        B1 = 90 - B
        d = 1000
        B1 *= d
        Dim b2 As Double = Int(B1)
        ' Int floors toward negative infinity, so negative results round the same way. For
        ' example, -1234.6 floors to -1235, the remainder 0.4 keeps it there, and the result is
        ' -1.235.
        If B1 - b2 > 0.5 Then b2 += 1
        B1 = b2 / d

        ' Inputs above 90 are accepted and give a negative angle. The result is put in TextBox20,
        ' the input that Button10 reads.
        Instance.TextBox20.Text = B1

    End Sub

    'ゲート角
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' BC is the lead angle read from TextBox20, and b becomes the inclination written back to
        ' TextBox6.
        Dim b, b1, d, BC As Double

        If Double.TryParse(Instance.TextBox20.Text, BC) Then
        Else
            Instance.TextBox20.Text = ""
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "進み角を半角の数値で入力してください．"
            Exit Sub
        End If
        ' This is the inverse of Button12, so the two angles always sum to 90. Both use the same
        ' 3-decimal rounding, so a value converted one way and back can differ by up to 0.001.
        b = 90 - BC
        d = 1000
        b *= d
        Dim b2 As Double = Int(b)
        ' The rounding is the same as in Button12. For example, 59.877 gives 30.123 and then
        ' 30123, with no remainder, so 30.123 is shown.
        If b - b2 > 0.5 Then b2 += 1
        b = b2 / d
        Instance.TextBox6.Text = b
    End Sub

    'ウォーム頂隙，歯元隙 入れ替え
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click

        ' The a pair holds TextBox16 and TextBox15, and the b pair holds TextBox38 and TextBox41.
        ' The swap exchanges them position by position.
        Dim a1, a2, b1, b2 As Double

        ' All four values are read before any box is written, otherwise the second pair would
        ' receive already-swapped text. Passing through Double also rewrites the text in
        ' normalised form, e.g. "0.50" comes back as "0.5". An empty or non-numeric box stops the
        ' swap with a caution before any box is written.
        Try
            ' Converting text to Double implicitly follows the current culture, and an empty or
            ' non-numeric string raises InvalidCastException, which the Catch below handles.
            a1 = Instance.TextBox16.Text
            a2 = Instance.TextBox15.Text

            b1 = Instance.TextBox38.Text
            b2 = Instance.TextBox41.Text
        Catch ex As InvalidCastException
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "転位係数を半角の数値で入力してください．"
            Exit Sub
        End Try

        ' TextBox16 receives TextBox38's value and TextBox15 receives TextBox41's value. The
        ' second group then gets the saved first-group values.
        Instance.TextBox16.Text = b1
        Instance.TextBox15.Text = b2

        Instance.TextBox38.Text = a1
        Instance.TextBox41.Text = a2

    End Sub
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click

        ' Clearing writes "0", not an empty string, so the swap above can still convert these
        ' boxes to Double.
        Instance.TextBox16.Text = 0
        Instance.TextBox15.Text = 0

    End Sub
    ''' <summary>
    ''' The same read-all-then-write swap as Button19 is done on four pairs: TextBox14 with 39, 13
    ''' with 37, 18 with 42, and 17 with 40.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click

        Dim a1, a2, a3, a4 As Double
        Dim b1, b2, b3, b4 As Double

        ' No box is changed until all eight values have converted, so one bad box leaves every box
        ' as it was.
        Try
            a1 = Instance.TextBox14.Text
            a2 = Instance.TextBox13.Text
            a3 = Instance.TextBox18.Text
            a4 = Instance.TextBox17.Text

            b1 = Instance.TextBox39.Text
            b2 = Instance.TextBox37.Text
            b3 = Instance.TextBox42.Text
            b4 = Instance.TextBox40.Text
        Catch ex As InvalidCastException
            各種コーション表示.Show()
            各種コーション表示.Label1.Text = "誤差を半角の数値で入力してください．"
            Exit Sub
        End Try

        ' The first group is written from the b values read before the Try ended. This is why the
        ' eight reads had to finish before any write.
        Instance.TextBox14.Text = b1
        Instance.TextBox13.Text = b2
        Instance.TextBox18.Text = b3
        Instance.TextBox17.Text = b4

        Instance.TextBox39.Text = a1
        Instance.TextBox37.Text = a2
        Instance.TextBox42.Text = a3
        Instance.TextBox40.Text = a4

    End Sub
    ''' <summary>
    ''' Only the first group of Button22's swap is reset to "0". TextBox39, 37, 42 and 40 keep their
    ''' values, so a swap afterwards brings those values back into the first group.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click

        Instance.TextBox14.Text = 0
        Instance.TextBox13.Text = 0
        Instance.TextBox18.Text = 0
        Instance.TextBox17.Text = 0
    End Sub

    'ファイル保存
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click

        ' The dialog starts in the exe folder's user sheet directory. Only when the user confirms
        ' with OK is the TextBox77 sheet written to the chosen file.
        Dim app1, app2, app3 As String
        Dim test_sfd As SaveFileDialog
        test_sfd = New SaveFileDialog()


        ' The backslash path is built on GetExeAppPath. When that returns an empty string, it
        ' resolves from the current drive root.
        app2 = GetExeAppPath() & "\User\基本諸元表"

        '初期表示するフォルダを指定する
        test_sfd.InitialDirectory = app2

        '[ファイルの種類]に表示される選択肢を指定する
        test_sfd.Filter = "テキスト ファイル (*.txt)|*.txt|すべてのファイル (*.*)|*.*"

        ' Passing Me makes this form the owner of the modal dialog. Cancel or close writes
        ' nothing.
        If test_sfd.ShowDialog(Me) = DialogResult.OK Then
            Dim filename As String
            filename = test_sfd.FileName
            ' False overwrites an existing file. Encoding.Default is the system ANSI code page, so
            ' the sheet must be read back with that same code page. WriteLine appends a trailing
            ' line break.
            Dim sw As New System.IO.StreamWriter(filename, False, System.Text.Encoding.Default)
            ' The whole sheet, with its embedded line breaks, is written in one call, so the file
            ' holds the text exactly as it appears in the box.
            sw.WriteLine(Instance.TextBox77.Text)
            sw.Close()
        End If

    End Sub

    'ブリント
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' PrintPage consumes StrPrint page by page, so it must hold the full sheet before printing
        ' starts.
        StrPrint = Instance.TextBox77.Text
        ' Print sends the document straight to the default printer without a printer dialog.
        ' PrintPage is then raised once for each page until HasMorePages is False.
        PrintDocument1.Print()
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The font is created on every page call, and it sets both the measuring and the drawing
        ' of the text.
        Dim printFont As New Font("MS UI Gothic", 11)

        ' MeasureString fills these as outputs: the number of characters that fit and the number
        ' of lines they take up.
        Dim intCntChr As Integer
        Dim intCntLine As Integer
        ' Drawing uses the full margin area, while measuring uses the shorter layoutSize below.
        ' This leaves a line of slack at the bottom.
        Dim layoutRectangle As New RectangleF(e.MarginBounds.Left, _
                e.MarginBounds.Top, _
                e.MarginBounds.Width, _
                e.MarginBounds.Height)

        ' One line height is taken off the measuring area so the last measured line is not cut off
        ' at the bottom margin.
        Dim layoutSize As New SizeF(e.MarginBounds.Width, _
                e.MarginBounds.Height - printFont.GetHeight(e.Graphics))

        Dim fmt As StringFormat

        ' The size limit makes MeasureString report how much of the remaining text fits on one
        ' page, breaking the text where it wraps.
        e.Graphics.MeasureString(StrPrint, _
                printFont, _
                layoutSize, _
                fmt, _
                intCntChr, intCntLine)

        ' intCntChr is how many characters fit on this page. The rest carries over to the next
        ' PrintPage call.
        Dim pagingString As String = StrPrint.Substring(0, intCntChr)

        e.Graphics.DrawString(pagingString, _
                printFont, _
                System.Drawing.Brushes.Black, _
                layoutRectangle, _
                fmt)

        ' A worked case: a 5000-character sheet where 1800 characters fit leaves 3200 in StrPrint
        ' and asks for another page, which measures again from there. An empty sheet fits 0 of 0
        ' characters, so a single blank page is produced.
        If intCntChr < StrPrint.Length Then
            StrPrint = StrPrint.Substring(intCntChr)
            e.HasMorePages = True
        Else
            e.HasMorePages = False

            ' After the last page StrPrint is reset to the full sheet. A preview followed by a
            ' print, or a second print, then starts again from the first page.
            StrPrint = Instance.TextBox77.Text
        End If
    End Sub

    ''' <summary>
    ''' The preview dialog runs the same PrintPage handler to render its pages. Its own print button
    ''' therefore goes through the same paging.
    ''' </summary>
    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click
        ' Page settings are applied before the preview so it paginates with the same margins
        ' PrintPage measures against.
        PrintDocument1.DefaultPageSettings = PageSetting
        ' StrPrint is reset before the preview. A print that stopped partway would otherwise leave
        ' the preview starting mid-sheet.
        StrPrint = Instance.TextBox77.Text
        PrintPreviewDialog1.Document = PrintDocument1
        ' The preview is modal. When it closes, the FormClosed handler below resets the print
        ' controller.
        PrintPreviewDialog1.ShowDialog()
    End Sub

    ' Mono leaves the preview's print controller on the document, so a later 印刷 would print
    ' nothing; the standard controller sends it to the printer again.
    Private Sub PrintPreviewDialog1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles PrintPreviewDialog1.FormClosed
        ' StandardPrintController prints without a progress dialog, so later prints from Button16
        ' show no page-count window.
        PrintDocument1.PrintController = New Printing.StandardPrintController()
    End Sub

    'クリップボードに保存(テキストのみ)
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        ' True keeps the text on the clipboard after the application exits.
        Clipboard.SetDataObject(Instance.TextBox77.Text, True)
    End Sub


End Class
