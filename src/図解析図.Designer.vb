<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 図解析図
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog2 = New System.Windows.Forms.PrintPreviewDialog()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(0, 40)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1032, 804)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel17)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1024, 778)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "解析図"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Button6)
        Me.Panel17.Controls.Add(Me.GroupBox1)
        Me.Panel17.Controls.Add(Me.GroupBox2)
        Me.Panel17.Controls.Add(Me.TextBox2)
        Me.Panel17.Location = New System.Drawing.Point(3, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(326, 772)
        Me.Panel17.TabIndex = 1
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Navy
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Yellow
        Me.Button6.Location = New System.Drawing.Point(8, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(150, 27)
        Me.Button6.TabIndex = 2
        Me.Button6.Text = "Back　ホームへ"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(150, 66)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "倍率（0.1～100）"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 28)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 19)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "1"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Location = New System.Drawing.Point(166, 44)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(152, 66)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "図センター"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(12, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(110, 16)
        Me.RadioButton1.TabIndex = 6
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "歯車中心"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(12, 42)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(110, 16)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.Text = "基準点Ｐ"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(8, 118)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(310, 646)
        Me.TextBox2.TabIndex = 8
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PictureBox1)
        Me.GroupBox3.Controls.Add(Me.Button11)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button13)
        Me.GroupBox3.Location = New System.Drawing.Point(335, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "平面図"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(8, 346)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(100, 26)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "印刷"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(118, 346)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 26)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "プレビュー"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(228, 346)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(100, 26)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "コピー"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PictureBox2)
        Me.GroupBox4.Controls.Add(Me.Button16)
        Me.GroupBox4.Controls.Add(Me.Button10)
        Me.GroupBox4.Controls.Add(Me.Button15)
        Me.GroupBox4.Location = New System.Drawing.Point(677, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox4.TabIndex = 14
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "正面図"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(8, 346)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(100, 26)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "印刷"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(118, 346)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 26)
        Me.Button10.TabIndex = 17
        Me.Button10.Text = "プレビュー"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(228, 346)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(100, 26)
        Me.Button15.TabIndex = 18
        Me.Button15.Text = "コピー"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PictureBox3)
        Me.GroupBox5.Controls.Add(Me.Button18)
        Me.GroupBox5.Controls.Add(Me.Button60)
        Me.GroupBox5.Controls.Add(Me.Button17)
        Me.GroupBox5.Location = New System.Drawing.Point(335, 389)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox5.TabIndex = 19
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "右側面図"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox3.TabIndex = 20
        Me.PictureBox3.TabStop = False
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(8, 346)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(100, 26)
        Me.Button18.TabIndex = 21
        Me.Button18.Text = "印刷"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(118, 346)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(100, 26)
        Me.Button60.TabIndex = 22
        Me.Button60.Text = "プレビュー"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(228, 346)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(100, 26)
        Me.Button17.TabIndex = 23
        Me.Button17.Text = "コピー"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PictureBox4)
        Me.GroupBox6.Controls.Add(Me.Button14)
        Me.GroupBox6.Controls.Add(Me.Button61)
        Me.GroupBox6.Controls.Add(Me.Button12)
        Me.GroupBox6.Location = New System.Drawing.Point(677, 389)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox6.TabIndex = 24
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "斜視図"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox4.TabIndex = 25
        Me.PictureBox4.TabStop = False
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(8, 346)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(100, 26)
        Me.Button14.TabIndex = 26
        Me.Button14.Text = "印刷"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(118, 346)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(100, 26)
        Me.Button61.TabIndex = 27
        Me.Button61.Text = "プレビュー"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(228, 346)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(100, 26)
        Me.Button12.TabIndex = 28
        Me.Button12.Text = "コピー"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel18)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Controls.Add(Me.GroupBox10)
        Me.TabPage2.Controls.Add(Me.GroupBox11)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1024, 778)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "解析図Ｓ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.Controls.Add(Me.Button2)
        Me.Panel18.Controls.Add(Me.GroupBox7)
        Me.Panel18.Controls.Add(Me.TextBox4)
        Me.Panel18.Location = New System.Drawing.Point(3, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(326, 772)
        Me.Panel18.TabIndex = 29
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Navy
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Yellow
        Me.Button2.Location = New System.Drawing.Point(8, 8)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 27)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Back　ホームへ"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox3)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 44)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(150, 66)
        Me.GroupBox7.TabIndex = 31
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "倍率（0.1～100）"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(12, 28)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(80, 19)
        Me.TextBox3.TabIndex = 32
        Me.TextBox3.Text = "1"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(8, 118)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox4.Size = New System.Drawing.Size(310, 646)
        Me.TextBox4.TabIndex = 33
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureBox5)
        Me.GroupBox8.Controls.Add(Me.Button19)
        Me.GroupBox8.Controls.Add(Me.Button62)
        Me.GroupBox8.Controls.Add(Me.Button31)
        Me.GroupBox8.Location = New System.Drawing.Point(335, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox8.TabIndex = 34
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "平面図"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox5.TabIndex = 35
        Me.PictureBox5.TabStop = False
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(8, 346)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(100, 26)
        Me.Button19.TabIndex = 36
        Me.Button19.Text = "印刷"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(118, 346)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(100, 26)
        Me.Button62.TabIndex = 37
        Me.Button62.Text = "プレビュー"
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(228, 346)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(100, 26)
        Me.Button31.TabIndex = 38
        Me.Button31.Text = "コピー"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PictureBox6)
        Me.GroupBox9.Controls.Add(Me.Button34)
        Me.GroupBox9.Controls.Add(Me.Button63)
        Me.GroupBox9.Controls.Add(Me.Button33)
        Me.GroupBox9.Location = New System.Drawing.Point(677, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox9.TabIndex = 39
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "正面図"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox6.TabIndex = 40
        Me.PictureBox6.TabStop = False
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(8, 346)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(100, 26)
        Me.Button34.TabIndex = 41
        Me.Button34.Text = "印刷"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(118, 346)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(100, 26)
        Me.Button63.TabIndex = 42
        Me.Button63.Text = "プレビュー"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(228, 346)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(100, 26)
        Me.Button33.TabIndex = 43
        Me.Button33.Text = "コピー"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PictureBox7)
        Me.GroupBox10.Controls.Add(Me.Button30)
        Me.GroupBox10.Controls.Add(Me.Button64)
        Me.GroupBox10.Controls.Add(Me.Button32)
        Me.GroupBox10.Location = New System.Drawing.Point(335, 389)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox10.TabIndex = 44
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "右側面図"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox7.TabIndex = 45
        Me.PictureBox7.TabStop = False
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(8, 346)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(100, 26)
        Me.Button30.TabIndex = 46
        Me.Button30.Text = "印刷"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(118, 346)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(100, 26)
        Me.Button64.TabIndex = 47
        Me.Button64.Text = "プレビュー"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(228, 346)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(100, 26)
        Me.Button32.TabIndex = 48
        Me.Button32.Text = "コピー"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.PictureBox8)
        Me.GroupBox11.Controls.Add(Me.Button29)
        Me.GroupBox11.Controls.Add(Me.Button65)
        Me.GroupBox11.Controls.Add(Me.Button28)
        Me.GroupBox11.Location = New System.Drawing.Point(677, 389)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox11.TabIndex = 49
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "斜視図"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox8.TabIndex = 50
        Me.PictureBox8.TabStop = False
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(8, 346)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(100, 26)
        Me.Button29.TabIndex = 51
        Me.Button29.Text = "印刷"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(118, 346)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(100, 26)
        Me.Button65.TabIndex = 52
        Me.Button65.Text = "プレビュー"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(228, 346)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(100, 26)
        Me.Button28.TabIndex = 53
        Me.Button28.Text = "コピー"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel19)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox17)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1024, 778)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "解析図Ｂ"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Button5)
        Me.Panel19.Controls.Add(Me.GroupBox12)
        Me.Panel19.Controls.Add(Me.GroupBox13)
        Me.Panel19.Controls.Add(Me.TextBox6)
        Me.Panel19.Location = New System.Drawing.Point(3, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(326, 772)
        Me.Panel19.TabIndex = 54
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Navy
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Yellow
        Me.Button5.Location = New System.Drawing.Point(8, 8)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(150, 27)
        Me.Button5.TabIndex = 55
        Me.Button5.Text = "Back　ホームへ"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox5)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 44)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(150, 66)
        Me.GroupBox12.TabIndex = 56
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "倍率（0.1～100）"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(12, 28)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(80, 19)
        Me.TextBox5.TabIndex = 57
        Me.TextBox5.Text = "1"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RadioButton6)
        Me.GroupBox13.Controls.Add(Me.RadioButton5)
        Me.GroupBox13.Location = New System.Drawing.Point(166, 44)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(152, 66)
        Me.GroupBox13.TabIndex = 58
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "図センター"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Checked = True
        Me.RadioButton6.Location = New System.Drawing.Point(12, 20)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(110, 16)
        Me.RadioButton6.TabIndex = 59
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "歯車中心"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(12, 42)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(110, 16)
        Me.RadioButton5.TabIndex = 60
        Me.RadioButton5.Text = "基準点Ｐ"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(8, 118)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(310, 646)
        Me.TextBox6.TabIndex = 61
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.PictureBox9)
        Me.GroupBox14.Controls.Add(Me.Button35)
        Me.GroupBox14.Controls.Add(Me.Button66)
        Me.GroupBox14.Controls.Add(Me.Button47)
        Me.GroupBox14.Location = New System.Drawing.Point(335, 3)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox14.TabIndex = 62
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "平面図"
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox9.TabIndex = 63
        Me.PictureBox9.TabStop = False
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(8, 346)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(100, 26)
        Me.Button35.TabIndex = 64
        Me.Button35.Text = "印刷"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(118, 346)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(100, 26)
        Me.Button66.TabIndex = 65
        Me.Button66.Text = "プレビュー"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(228, 346)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(100, 26)
        Me.Button47.TabIndex = 66
        Me.Button47.Text = "コピー"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.PictureBox10)
        Me.GroupBox15.Controls.Add(Me.Button50)
        Me.GroupBox15.Controls.Add(Me.Button67)
        Me.GroupBox15.Controls.Add(Me.Button49)
        Me.GroupBox15.Location = New System.Drawing.Point(677, 3)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox15.TabIndex = 67
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "正面図"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox10.TabIndex = 68
        Me.PictureBox10.TabStop = False
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(8, 346)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(100, 26)
        Me.Button50.TabIndex = 69
        Me.Button50.Text = "印刷"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(118, 346)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(100, 26)
        Me.Button67.TabIndex = 70
        Me.Button67.Text = "プレビュー"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(228, 346)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(100, 26)
        Me.Button49.TabIndex = 71
        Me.Button49.Text = "コピー"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PictureBox11)
        Me.GroupBox16.Controls.Add(Me.Button45)
        Me.GroupBox16.Controls.Add(Me.Button68)
        Me.GroupBox16.Controls.Add(Me.Button48)
        Me.GroupBox16.Location = New System.Drawing.Point(335, 389)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox16.TabIndex = 72
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "右側面図"
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox11.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox11.TabIndex = 73
        Me.PictureBox11.TabStop = False
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(8, 346)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(100, 26)
        Me.Button45.TabIndex = 74
        Me.Button45.Text = "印刷"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(118, 346)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(100, 26)
        Me.Button68.TabIndex = 75
        Me.Button68.Text = "プレビュー"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(228, 346)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(100, 26)
        Me.Button48.TabIndex = 76
        Me.Button48.Text = "コピー"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.PictureBox12)
        Me.GroupBox17.Controls.Add(Me.Button46)
        Me.GroupBox17.Controls.Add(Me.Button69)
        Me.GroupBox17.Controls.Add(Me.Button44)
        Me.GroupBox17.Location = New System.Drawing.Point(677, 389)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox17.TabIndex = 77
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "斜視図"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox12.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox12.TabIndex = 78
        Me.PictureBox12.TabStop = False
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(8, 346)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(100, 26)
        Me.Button46.TabIndex = 79
        Me.Button46.Text = "印刷"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(118, 346)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(100, 26)
        Me.Button69.TabIndex = 80
        Me.Button69.Text = "プレビュー"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(228, 346)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(100, 26)
        Me.Button44.TabIndex = 81
        Me.Button44.Text = "コピー"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel20)
        Me.TabPage4.Controls.Add(Me.GroupBox20)
        Me.TabPage4.Controls.Add(Me.GroupBox21)
        Me.TabPage4.Controls.Add(Me.GroupBox22)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1024, 778)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "解析図１"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Button8)
        Me.Panel20.Controls.Add(Me.GroupBox18)
        Me.Panel20.Controls.Add(Me.GroupBox19)
        Me.Panel20.Controls.Add(Me.TextBox8)
        Me.Panel20.Location = New System.Drawing.Point(3, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(326, 772)
        Me.Panel20.TabIndex = 82
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Navy
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Yellow
        Me.Button8.Location = New System.Drawing.Point(8, 8)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(150, 27)
        Me.Button8.TabIndex = 83
        Me.Button8.Text = "Back　ホームへ"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.TextBox7)
        Me.GroupBox18.Location = New System.Drawing.Point(8, 44)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(150, 66)
        Me.GroupBox18.TabIndex = 84
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "倍率（0.1～100）"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(12, 28)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(80, 19)
        Me.TextBox7.TabIndex = 85
        Me.TextBox7.Text = "1"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.RadioButton4)
        Me.GroupBox19.Controls.Add(Me.RadioButton3)
        Me.GroupBox19.Location = New System.Drawing.Point(166, 44)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(152, 66)
        Me.GroupBox19.TabIndex = 86
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "図センター"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Location = New System.Drawing.Point(12, 20)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(110, 16)
        Me.RadioButton4.TabIndex = 87
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "歯車中心"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(12, 42)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(110, 16)
        Me.RadioButton3.TabIndex = 88
        Me.RadioButton3.Text = "基準点Ｐ"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(8, 118)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox8.Size = New System.Drawing.Size(310, 646)
        Me.TextBox8.TabIndex = 89
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.PictureBox13)
        Me.GroupBox20.Controls.Add(Me.Button24)
        Me.GroupBox20.Controls.Add(Me.Button70)
        Me.GroupBox20.Controls.Add(Me.Button38)
        Me.GroupBox20.Location = New System.Drawing.Point(335, 3)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox20.TabIndex = 90
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "平面図"
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox13.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox13.TabIndex = 91
        Me.PictureBox13.TabStop = False
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(8, 346)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(100, 26)
        Me.Button24.TabIndex = 92
        Me.Button24.Text = "印刷"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(118, 346)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(100, 26)
        Me.Button70.TabIndex = 93
        Me.Button70.Text = "プレビュー"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(228, 346)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(100, 26)
        Me.Button38.TabIndex = 94
        Me.Button38.Text = "コピー"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.PictureBox14)
        Me.GroupBox21.Controls.Add(Me.Button41)
        Me.GroupBox21.Controls.Add(Me.Button71)
        Me.GroupBox21.Controls.Add(Me.Button40)
        Me.GroupBox21.Location = New System.Drawing.Point(677, 3)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox21.TabIndex = 95
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "正面図"
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.White
        Me.PictureBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox14.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox14.TabIndex = 96
        Me.PictureBox14.TabStop = False
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(8, 346)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(100, 26)
        Me.Button41.TabIndex = 97
        Me.Button41.Text = "印刷"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(118, 346)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(100, 26)
        Me.Button71.TabIndex = 98
        Me.Button71.Text = "プレビュー"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(228, 346)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(100, 26)
        Me.Button40.TabIndex = 99
        Me.Button40.Text = "コピー"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.PictureBox15)
        Me.GroupBox22.Controls.Add(Me.Button27)
        Me.GroupBox22.Controls.Add(Me.Button72)
        Me.GroupBox22.Controls.Add(Me.Button39)
        Me.GroupBox22.Location = New System.Drawing.Point(335, 389)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox22.TabIndex = 100
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "右側面図"
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.White
        Me.PictureBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox15.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox15.TabIndex = 101
        Me.PictureBox15.TabStop = False
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(8, 346)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(100, 26)
        Me.Button27.TabIndex = 102
        Me.Button27.Text = "印刷"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(118, 346)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(100, 26)
        Me.Button72.TabIndex = 103
        Me.Button72.Text = "プレビュー"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(228, 346)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(100, 26)
        Me.Button39.TabIndex = 104
        Me.Button39.Text = "コピー"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.PictureBox16)
        Me.GroupBox23.Controls.Add(Me.Button26)
        Me.GroupBox23.Controls.Add(Me.Button73)
        Me.GroupBox23.Controls.Add(Me.Button25)
        Me.GroupBox23.Location = New System.Drawing.Point(677, 389)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox23.TabIndex = 105
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "斜視図"
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.White
        Me.PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox16.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox16.TabIndex = 106
        Me.PictureBox16.TabStop = False
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(8, 346)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(100, 26)
        Me.Button26.TabIndex = 107
        Me.Button26.Text = "印刷"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(118, 346)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(100, 26)
        Me.Button73.TabIndex = 108
        Me.Button73.Text = "プレビュー"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(228, 346)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(100, 26)
        Me.Button25.TabIndex = 109
        Me.Button25.Text = "コピー"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel21)
        Me.TabPage5.Controls.Add(Me.GroupBox26)
        Me.TabPage5.Controls.Add(Me.GroupBox27)
        Me.TabPage5.Controls.Add(Me.GroupBox28)
        Me.TabPage5.Controls.Add(Me.GroupBox29)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1024, 778)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "解析図２"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel21
        '
        Me.Panel21.Controls.Add(Me.Button59)
        Me.Panel21.Controls.Add(Me.GroupBox24)
        Me.Panel21.Controls.Add(Me.GroupBox25)
        Me.Panel21.Controls.Add(Me.TextBox10)
        Me.Panel21.Location = New System.Drawing.Point(3, 3)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(326, 772)
        Me.Panel21.TabIndex = 110
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Navy
        Me.Button59.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.Yellow
        Me.Button59.Location = New System.Drawing.Point(8, 8)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(150, 27)
        Me.Button59.TabIndex = 111
        Me.Button59.Text = "Back　ホームへ"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.TextBox9)
        Me.GroupBox24.Location = New System.Drawing.Point(8, 44)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(150, 66)
        Me.GroupBox24.TabIndex = 112
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "倍率（0.1～100）"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(12, 28)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(80, 19)
        Me.TextBox9.TabIndex = 113
        Me.TextBox9.Text = "1"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.RadioButton8)
        Me.GroupBox25.Controls.Add(Me.RadioButton7)
        Me.GroupBox25.Location = New System.Drawing.Point(166, 44)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(152, 66)
        Me.GroupBox25.TabIndex = 114
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "図センター"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Checked = True
        Me.RadioButton8.Location = New System.Drawing.Point(12, 20)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(110, 16)
        Me.RadioButton8.TabIndex = 115
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "歯車中心"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(12, 42)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(110, 16)
        Me.RadioButton7.TabIndex = 116
        Me.RadioButton7.Text = "基準点Ｐ"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Location = New System.Drawing.Point(8, 118)
        Me.TextBox10.Multiline = True
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox10.Size = New System.Drawing.Size(310, 646)
        Me.TextBox10.TabIndex = 117
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.PictureBox17)
        Me.GroupBox26.Controls.Add(Me.Button51)
        Me.GroupBox26.Controls.Add(Me.Button74)
        Me.GroupBox26.Controls.Add(Me.Button55)
        Me.GroupBox26.Location = New System.Drawing.Point(335, 3)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox26.TabIndex = 118
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "平面図"
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.White
        Me.PictureBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox17.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox17.TabIndex = 119
        Me.PictureBox17.TabStop = False
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(8, 346)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(100, 26)
        Me.Button51.TabIndex = 120
        Me.Button51.Text = "印刷"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(118, 346)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(100, 26)
        Me.Button74.TabIndex = 121
        Me.Button74.Text = "プレビュー"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(228, 346)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(100, 26)
        Me.Button55.TabIndex = 122
        Me.Button55.Text = "コピー"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.PictureBox18)
        Me.GroupBox27.Controls.Add(Me.Button58)
        Me.GroupBox27.Controls.Add(Me.Button75)
        Me.GroupBox27.Controls.Add(Me.Button57)
        Me.GroupBox27.Location = New System.Drawing.Point(677, 3)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox27.TabIndex = 123
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "正面図"
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.White
        Me.PictureBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox18.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox18.TabIndex = 124
        Me.PictureBox18.TabStop = False
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(8, 346)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(100, 26)
        Me.Button58.TabIndex = 125
        Me.Button58.Text = "印刷"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(118, 346)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(100, 26)
        Me.Button75.TabIndex = 126
        Me.Button75.Text = "プレビュー"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(228, 346)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(100, 26)
        Me.Button57.TabIndex = 127
        Me.Button57.Text = "コピー"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.PictureBox19)
        Me.GroupBox28.Controls.Add(Me.Button53)
        Me.GroupBox28.Controls.Add(Me.Button76)
        Me.GroupBox28.Controls.Add(Me.Button56)
        Me.GroupBox28.Location = New System.Drawing.Point(335, 389)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox28.TabIndex = 128
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "右側面図"
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.White
        Me.PictureBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox19.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox19.TabIndex = 129
        Me.PictureBox19.TabStop = False
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(8, 346)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(100, 26)
        Me.Button53.TabIndex = 130
        Me.Button53.Text = "印刷"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(118, 346)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(100, 26)
        Me.Button76.TabIndex = 131
        Me.Button76.Text = "プレビュー"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(228, 346)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(100, 26)
        Me.Button56.TabIndex = 132
        Me.Button56.Text = "コピー"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.PictureBox20)
        Me.GroupBox29.Controls.Add(Me.Button54)
        Me.GroupBox29.Controls.Add(Me.Button77)
        Me.GroupBox29.Controls.Add(Me.Button52)
        Me.GroupBox29.Location = New System.Drawing.Point(677, 389)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(336, 382)
        Me.GroupBox29.TabIndex = 133
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "斜視図"
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.White
        Me.PictureBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox20.Location = New System.Drawing.Point(8, 18)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(320, 320)
        Me.PictureBox20.TabIndex = 134
        Me.PictureBox20.TabStop = False
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(8, 346)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(100, 26)
        Me.Button54.TabIndex = 135
        Me.Button54.Text = "印刷"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(118, 346)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(100, 26)
        Me.Button77.TabIndex = 136
        Me.Button77.Text = "プレビュー"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(228, 346)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(100, 26)
        Me.Button52.TabIndex = 137
        Me.Button52.Text = "コピー"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Navy
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Yellow
        Me.Button9.Location = New System.Drawing.Point(6, 6)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(170, 27)
        Me.Button9.TabIndex = 138
        Me.Button9.Text = "Back　基本諸元設計へ"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Navy
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(182, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 27)
        Me.Button1.TabIndex = 139
        Me.Button1.Text = "設計へ"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Navy
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Yellow
        Me.Button7.Location = New System.Drawing.Point(298, 6)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(110, 27)
        Me.Button7.TabIndex = 140
        Me.Button7.Text = "特性図へ"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Navy
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Yellow
        Me.Button3.Location = New System.Drawing.Point(414, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 27)
        Me.Button3.TabIndex = 141
        Me.Button3.Text = "HELP　取説"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(560, 13)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(96, 12)
        Me.Label45.TabIndex = 142
        Me.Label45.Text = "全歯面進度（％）"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(680, 13)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(36, 12)
        Me.Label50.TabIndex = 143
        Me.Label50.Text = "歯車１"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(722, 10)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(60, 19)
        Me.TextBox14.TabIndex = 144
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(800, 13)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(36, 12)
        Me.Label51.TabIndex = 145
        Me.Label51.Text = "歯車２"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(842, 10)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(60, 19)
        Me.TextBox15.TabIndex = 146
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(920, 10)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(60, 19)
        Me.TextBox11.TabIndex = 147
        Me.TextBox11.Visible = False
        '
        'PrintDocument2
        '
        '
        'PrintPreviewDialog2
        '
        Me.PrintPreviewDialog2.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog2.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog2.Enabled = True
        Me.PrintPreviewDialog2.Name = "PrintPreviewDialog2"
        Me.PrintPreviewDialog2.Visible = False
        '
        '図解析図
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1032, 844)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox11)
        Me.Name = "図解析図"
        Me.Text = "図解析図"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox21.ResumeLayout(False)
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox28.ResumeLayout(False)
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
End Class
