Partial Class HelpManualForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonAH = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ButtonA9 = New System.Windows.Forms.Button()
        Me.ButtonA8 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonA7 = New System.Windows.Forms.Button()
        Me.ButtonA6 = New System.Windows.Forms.Button()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ButtonA10 = New System.Windows.Forms.Button()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ButtonA5 = New System.Windows.Forms.Button()
        Me.ButtonA4 = New System.Windows.Forms.Button()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ButtonA3 = New System.Windows.Forms.Button()
        Me.ButtonA1 = New System.Windows.Forms.Button()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ButtonA2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.ButtonB10 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ButtonB9 = New System.Windows.Forms.Button()
        Me.ButtonB8 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ButtonB13 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonB12 = New System.Windows.Forms.Button()
        Me.ButtonB11 = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ButtonB14 = New System.Windows.Forms.Button()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.ButtonB7 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonB6 = New System.Windows.Forms.Button()
        Me.ButtonB5 = New System.Windows.Forms.Button()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.ButtonB3 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ButtonB1 = New System.Windows.Forms.Button()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ButtonB2 = New System.Windows.Forms.Button()
        Me.ButtonB4 = New System.Windows.Forms.Button()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ButtonBH = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.ButtonC9 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonC8 = New System.Windows.Forms.Button()
        Me.ButtonC7 = New System.Windows.Forms.Button()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CategoryButton10 = New System.Windows.Forms.Button()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.ButtonC6 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ButtonC5 = New System.Windows.Forms.Button()
        Me.ButtonC4 = New System.Windows.Forms.Button()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ButtonC3 = New System.Windows.Forms.Button()
        Me.ButtonC1 = New System.Windows.Forms.Button()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ButtonC2 = New System.Windows.Forms.Button()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.ButtonCH = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.ButtonD12 = New System.Windows.Forms.Button()
        Me.ButtonD11 = New System.Windows.Forms.Button()
        Me.ButtonD8 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonD10 = New System.Windows.Forms.Button()
        Me.ButtonD7 = New System.Windows.Forms.Button()
        Me.ButtonD9 = New System.Windows.Forms.Button()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ButtonD13 = New System.Windows.Forms.Button()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.ButtonD4 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ButtonD6 = New System.Windows.Forms.Button()
        Me.ButtonD3 = New System.Windows.Forms.Button()
        Me.ButtonD5 = New System.Windows.Forms.Button()
        Me.ButtonD1 = New System.Windows.Forms.Button()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ButtonD2 = New System.Windows.Forms.Button()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.ButtonDH = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(1, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1021, 644)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "すべり"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Navy
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.ButtonAH)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(7, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(999, 47)
        Me.Panel3.TabIndex = 56
        '
        'ButtonAH
        '
        Me.ButtonAH.BackColor = System.Drawing.Color.Navy
        Me.ButtonAH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonAH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonAH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonAH.Name = "ButtonAH"
        Me.ButtonAH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonAH.TabIndex = 16
        Me.ButtonAH.Text = "Back　ホームへ"
        Me.ButtonAH.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Navy
        Me.Label1.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(4, 2)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(276, 43)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "すべり"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Panel35)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.TextBox77)
        Me.Panel5.Location = New System.Drawing.Point(2, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1015, 648)
        Me.Panel5.TabIndex = 58
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel35.Controls.Add(Me.Panel7)
        Me.Panel35.Controls.Add(Me.Panel6)
        Me.Panel35.Controls.Add(Me.Panel37)
        Me.Panel35.Controls.Add(Me.Panel38)
        Me.Panel35.Controls.Add(Me.Panel39)
        Me.Panel35.Controls.Add(Me.ButtonA1)
        Me.Panel35.Controls.Add(Me.Panel40)
        Me.Panel35.Location = New System.Drawing.Point(3, 55)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(147, 554)
        Me.Panel35.TabIndex = 64
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Label9)
        Me.Panel7.Controls.Add(Me.ButtonA9)
        Me.Panel7.Controls.Add(Me.ButtonA8)
        Me.Panel7.Location = New System.Drawing.Point(8, 271)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(129, 68)
        Me.Panel7.TabIndex = 37
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(4, 2)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 17)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "相対速度"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA9
        '
        Me.ButtonA9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA9.ForeColor = System.Drawing.Color.Black
        Me.ButtonA9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA9.Location = New System.Drawing.Point(7, 39)
        Me.ButtonA9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA9.Name = "ButtonA9"
        Me.ButtonA9.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA9.TabIndex = 15
        Me.ButtonA9.Text = "ねじれと相対速度"
        Me.ButtonA9.UseVisualStyleBackColor = False
        '
        'ButtonA8
        '
        Me.ButtonA8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA8.ForeColor = System.Drawing.Color.Black
        Me.ButtonA8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA8.Location = New System.Drawing.Point(7, 18)
        Me.ButtonA8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA8.Name = "ButtonA8"
        Me.ButtonA8.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA8.TabIndex = 16
        Me.ButtonA8.Text = "相対速度"
        Me.ButtonA8.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.ButtonA7)
        Me.Panel6.Controls.Add(Me.ButtonA6)
        Me.Panel6.Location = New System.Drawing.Point(8, 203)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(129, 68)
        Me.Panel6.TabIndex = 36
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(4, 2)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 17)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "速度２"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA7
        '
        Me.ButtonA7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA7.ForeColor = System.Drawing.Color.Black
        Me.ButtonA7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA7.Location = New System.Drawing.Point(7, 39)
        Me.ButtonA7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA7.Name = "ButtonA7"
        Me.ButtonA7.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA7.TabIndex = 15
        Me.ButtonA7.Text = "ねじれと速度２"
        Me.ButtonA7.UseVisualStyleBackColor = False
        '
        'ButtonA6
        '
        Me.ButtonA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA6.ForeColor = System.Drawing.Color.Black
        Me.ButtonA6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA6.Location = New System.Drawing.Point(7, 18)
        Me.ButtonA6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA6.Name = "ButtonA6"
        Me.ButtonA6.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA6.TabIndex = 16
        Me.ButtonA6.Text = "速度２"
        Me.ButtonA6.UseVisualStyleBackColor = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.Label27)
        Me.Panel37.Controls.Add(Me.ButtonA10)
        Me.Panel37.Location = New System.Drawing.Point(8, 339)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(129, 51)
        Me.Panel37.TabIndex = 35
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(4, 2)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 17)
        Me.Label27.TabIndex = 42
        Me.Label27.Text = "転位歯形の場合"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA10
        '
        Me.ButtonA10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA10.ForeColor = System.Drawing.Color.Black
        Me.ButtonA10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA10.Location = New System.Drawing.Point(6, 22)
        Me.ButtonA10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA10.Name = "ButtonA10"
        Me.ButtonA10.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA10.TabIndex = 16
        Me.ButtonA10.Text = "転位歯形の場合"
        Me.ButtonA10.UseVisualStyleBackColor = False
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel38.Controls.Add(Me.Label28)
        Me.Panel38.Controls.Add(Me.ButtonA5)
        Me.Panel38.Controls.Add(Me.ButtonA4)
        Me.Panel38.Location = New System.Drawing.Point(8, 135)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(129, 68)
        Me.Panel38.TabIndex = 33
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(4, 2)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 17)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "速度１"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA5
        '
        Me.ButtonA5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA5.ForeColor = System.Drawing.Color.Black
        Me.ButtonA5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA5.Location = New System.Drawing.Point(7, 39)
        Me.ButtonA5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA5.Name = "ButtonA5"
        Me.ButtonA5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA5.TabIndex = 15
        Me.ButtonA5.Text = "ねじれと速度１"
        Me.ButtonA5.UseVisualStyleBackColor = False
        '
        'ButtonA4
        '
        Me.ButtonA4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA4.ForeColor = System.Drawing.Color.Black
        Me.ButtonA4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA4.Location = New System.Drawing.Point(7, 18)
        Me.ButtonA4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA4.Name = "ButtonA4"
        Me.ButtonA4.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA4.TabIndex = 16
        Me.ButtonA4.Text = "速度１"
        Me.ButtonA4.UseVisualStyleBackColor = False
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel39.Controls.Add(Me.Label29)
        Me.Panel39.Controls.Add(Me.ButtonA3)
        Me.Panel39.Location = New System.Drawing.Point(8, 84)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(129, 50)
        Me.Panel39.TabIndex = 31
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label29.Location = New System.Drawing.Point(4, 2)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 17)
        Me.Label29.TabIndex = 42
        Me.Label29.Text = "解析"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA3
        '
        Me.ButtonA3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA3.ForeColor = System.Drawing.Color.White
        Me.ButtonA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA3.Location = New System.Drawing.Point(7, 19)
        Me.ButtonA3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA3.Name = "ButtonA3"
        Me.ButtonA3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA3.TabIndex = 16
        Me.ButtonA3.Text = "速度"
        Me.ButtonA3.UseVisualStyleBackColor = False
        '
        'ButtonA1
        '
        Me.ButtonA1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonA1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonA1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonA1.Name = "ButtonA1"
        Me.ButtonA1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonA1.TabIndex = 26
        Me.ButtonA1.Text = "概要"
        Me.ButtonA1.UseVisualStyleBackColor = False
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.Label30)
        Me.Panel40.Controls.Add(Me.ButtonA2)
        Me.Panel40.Location = New System.Drawing.Point(8, 33)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(129, 52)
        Me.Panel40.TabIndex = 30
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label30.Location = New System.Drawing.Point(4, 2)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 17)
        Me.Label30.TabIndex = 42
        Me.Label30.Text = "設定"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA2
        '
        Me.ButtonA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA2.ForeColor = System.Drawing.Color.White
        Me.ButtonA2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA2.Location = New System.Drawing.Point(7, 22)
        Me.ButtonA2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA2.Name = "ButtonA2"
        Me.ButtonA2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA2.TabIndex = 16
        Me.ButtonA2.Text = "詳細設定"
        Me.ButtonA2.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        '
        'TextBox77
        '
        Me.TextBox77.AllowDrop = True
        Me.TextBox77.Location = New System.Drawing.Point(156, 55)
        Me.TextBox77.Multiline = True
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox77.Size = New System.Drawing.Size(422, 557)
        Me.TextBox77.TabIndex = 54
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "曲率"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel14)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Location = New System.Drawing.Point(2, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1015, 648)
        Me.Panel1.TabIndex = 59
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel17)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel18)
        Me.Panel2.Controls.Add(Me.Panel19)
        Me.Panel2.Controls.Add(Me.Panel20)
        Me.Panel2.Controls.Add(Me.ButtonB1)
        Me.Panel2.Controls.Add(Me.Panel21)
        Me.Panel2.Location = New System.Drawing.Point(4, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(147, 554)
        Me.Panel2.TabIndex = 65
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Controls.Add(Me.ButtonB10)
        Me.Panel17.Controls.Add(Me.Label10)
        Me.Panel17.Controls.Add(Me.ButtonB9)
        Me.Panel17.Controls.Add(Me.ButtonB8)
        Me.Panel17.Location = New System.Drawing.Point(8, 251)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(129, 95)
        Me.Panel17.TabIndex = 37
        '
        'ButtonB10
        '
        Me.ButtonB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB10.ForeColor = System.Drawing.Color.Black
        Me.ButtonB10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB10.Location = New System.Drawing.Point(7, 64)
        Me.ButtonB10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB10.Name = "ButtonB10"
        Me.ButtonB10.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB10.TabIndex = 43
        Me.ButtonB10.Text = "ねじれと曲率２（ｂ）"
        Me.ButtonB10.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(4, 2)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 17)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "曲率２"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB9
        '
        Me.ButtonB9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB9.ForeColor = System.Drawing.Color.Black
        Me.ButtonB9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB9.Location = New System.Drawing.Point(7, 43)
        Me.ButtonB9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB9.Name = "ButtonB9"
        Me.ButtonB9.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB9.TabIndex = 15
        Me.ButtonB9.Text = "ねじれと曲率２（ａ）"
        Me.ButtonB9.UseVisualStyleBackColor = False
        '
        'ButtonB8
        '
        Me.ButtonB8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB8.ForeColor = System.Drawing.Color.Black
        Me.ButtonB8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB8.Location = New System.Drawing.Point(7, 22)
        Me.ButtonB8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB8.Name = "ButtonB8"
        Me.ButtonB8.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB8.TabIndex = 16
        Me.ButtonB8.Text = "曲率２"
        Me.ButtonB8.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.ButtonB13)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.ButtonB12)
        Me.Panel4.Controls.Add(Me.ButtonB11)
        Me.Panel4.Location = New System.Drawing.Point(8, 346)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(129, 113)
        Me.Panel4.TabIndex = 36
        '
        'ButtonB13
        '
        Me.ButtonB13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB13.ForeColor = System.Drawing.Color.Black
        Me.ButtonB13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB13.Location = New System.Drawing.Point(7, 78)
        Me.ButtonB13.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB13.Name = "ButtonB13"
        Me.ButtonB13.Size = New System.Drawing.Size(116, 30)
        Me.ButtonB13.TabIndex = 43
        Me.ButtonB13.Text = "  ねじれと相対曲率　  　（ｂ）"
        Me.ButtonB13.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(4, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "相対曲率"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB12
        '
        Me.ButtonB12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB12.ForeColor = System.Drawing.Color.Black
        Me.ButtonB12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB12.Location = New System.Drawing.Point(7, 43)
        Me.ButtonB12.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB12.Name = "ButtonB12"
        Me.ButtonB12.Size = New System.Drawing.Size(116, 35)
        Me.ButtonB12.TabIndex = 15
        Me.ButtonB12.Text = "  ねじれと相対曲率　  　（ａ）"
        Me.ButtonB12.UseVisualStyleBackColor = False
        '
        'ButtonB11
        '
        Me.ButtonB11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB11.ForeColor = System.Drawing.Color.Black
        Me.ButtonB11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB11.Location = New System.Drawing.Point(7, 22)
        Me.ButtonB11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB11.Name = "ButtonB11"
        Me.ButtonB11.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB11.TabIndex = 16
        Me.ButtonB11.Text = "相対曲率"
        Me.ButtonB11.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Controls.Add(Me.Label11)
        Me.Panel18.Controls.Add(Me.ButtonB14)
        Me.Panel18.Location = New System.Drawing.Point(8, 459)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(129, 51)
        Me.Panel18.TabIndex = 35
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(4, 2)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 17)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "転位歯形の場合"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB14
        '
        Me.ButtonB14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB14.ForeColor = System.Drawing.Color.Black
        Me.ButtonB14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB14.Location = New System.Drawing.Point(7, 19)
        Me.ButtonB14.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB14.Name = "ButtonB14"
        Me.ButtonB14.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB14.TabIndex = 16
        Me.ButtonB14.Text = "転位歯形の場合"
        Me.ButtonB14.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel19.Controls.Add(Me.ButtonB7)
        Me.Panel19.Controls.Add(Me.Label12)
        Me.Panel19.Controls.Add(Me.ButtonB6)
        Me.Panel19.Controls.Add(Me.ButtonB5)
        Me.Panel19.Location = New System.Drawing.Point(8, 156)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(129, 95)
        Me.Panel19.TabIndex = 33
        '
        'ButtonB7
        '
        Me.ButtonB7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB7.ForeColor = System.Drawing.Color.Black
        Me.ButtonB7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB7.Location = New System.Drawing.Point(7, 64)
        Me.ButtonB7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB7.Name = "ButtonB7"
        Me.ButtonB7.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB7.TabIndex = 43
        Me.ButtonB7.Text = "ねじれと曲率１（ｂ）"
        Me.ButtonB7.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(4, 2)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 17)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "曲率１"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB6
        '
        Me.ButtonB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB6.ForeColor = System.Drawing.Color.Black
        Me.ButtonB6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB6.Location = New System.Drawing.Point(7, 43)
        Me.ButtonB6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB6.Name = "ButtonB6"
        Me.ButtonB6.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB6.TabIndex = 15
        Me.ButtonB6.Text = "ねじれと曲率１（ａ）"
        Me.ButtonB6.UseVisualStyleBackColor = False
        '
        'ButtonB5
        '
        Me.ButtonB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB5.ForeColor = System.Drawing.Color.Black
        Me.ButtonB5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB5.Location = New System.Drawing.Point(7, 22)
        Me.ButtonB5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB5.Name = "ButtonB5"
        Me.ButtonB5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB5.TabIndex = 16
        Me.ButtonB5.Text = "曲率１"
        Me.ButtonB5.UseVisualStyleBackColor = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.ButtonB3)
        Me.Panel20.Controls.Add(Me.Label13)
        Me.Panel20.Location = New System.Drawing.Point(8, 106)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(129, 50)
        Me.Panel20.TabIndex = 31
        '
        'ButtonB3
        '
        Me.ButtonB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB3.ForeColor = System.Drawing.Color.White
        Me.ButtonB3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB3.Location = New System.Drawing.Point(6, 19)
        Me.ButtonB3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB3.Name = "ButtonB3"
        Me.ButtonB3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB3.TabIndex = 43
        Me.ButtonB3.Text = "曲率"
        Me.ButtonB3.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(4, 2)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 17)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "解析"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB1
        '
        Me.ButtonB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonB1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonB1.Name = "ButtonB1"
        Me.ButtonB1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonB1.TabIndex = 26
        Me.ButtonB1.Text = "概要"
        Me.ButtonB1.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel21.Controls.Add(Me.Label14)
        Me.Panel21.Controls.Add(Me.ButtonB2)
        Me.Panel21.Controls.Add(Me.ButtonB4)
        Me.Panel21.Location = New System.Drawing.Point(8, 33)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(129, 73)
        Me.Panel21.TabIndex = 30
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(4, 2)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 17)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "設定"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB2
        '
        Me.ButtonB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB2.ForeColor = System.Drawing.Color.White
        Me.ButtonB2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB2.Location = New System.Drawing.Point(7, 22)
        Me.ButtonB2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB2.Name = "ButtonB2"
        Me.ButtonB2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB2.TabIndex = 16
        Me.ButtonB2.Text = "詳細設定"
        Me.ButtonB2.UseVisualStyleBackColor = False
        '
        'ButtonB4
        '
        Me.ButtonB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB4.ForeColor = System.Drawing.Color.White
        Me.ButtonB4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB4.Location = New System.Drawing.Point(7, 43)
        Me.ButtonB4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB4.Name = "ButtonB4"
        Me.ButtonB4.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB4.TabIndex = 16
        Me.ButtonB4.Text = "曲率方向"
        Me.ButtonB4.UseVisualStyleBackColor = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Navy
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Controls.Add(Me.ButtonBH)
        Me.Panel14.Controls.Add(Me.Label5)
        Me.Panel14.Location = New System.Drawing.Point(4, 4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(999, 47)
        Me.Panel14.TabIndex = 57
        '
        'ButtonBH
        '
        Me.ButtonBH.BackColor = System.Drawing.Color.Navy
        Me.ButtonBH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonBH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonBH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonBH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonBH.Name = "ButtonBH"
        Me.ButtonBH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonBH.TabIndex = 16
        Me.ButtonBH.Text = "Back　ホームへ"
        Me.ButtonBH.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Navy
        Me.Label5.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(4, 2)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(276, 43)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "曲率"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox2.TabIndex = 55
        Me.PictureBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.AllowDrop = True
        Me.TextBox1.Location = New System.Drawing.Point(156, 55)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(422, 557)
        Me.TextBox1.TabIndex = 54
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "歯あたり"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.Panel15)
        Me.Panel8.Controls.Add(Me.PictureBox3)
        Me.Panel8.Controls.Add(Me.TextBox2)
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1015, 648)
        Me.Panel8.TabIndex = 60
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Panel10)
        Me.Panel9.Controls.Add(Me.Panel23)
        Me.Panel9.Controls.Add(Me.Panel24)
        Me.Panel9.Controls.Add(Me.Panel25)
        Me.Panel9.Controls.Add(Me.ButtonC1)
        Me.Panel9.Controls.Add(Me.Panel26)
        Me.Panel9.Location = New System.Drawing.Point(5, 55)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(147, 554)
        Me.Panel9.TabIndex = 66
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.ButtonC9)
        Me.Panel10.Controls.Add(Me.Label3)
        Me.Panel10.Controls.Add(Me.ButtonC8)
        Me.Panel10.Controls.Add(Me.ButtonC7)
        Me.Panel10.Location = New System.Drawing.Point(8, 230)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(129, 95)
        Me.Panel10.TabIndex = 37
        '
        'ButtonC9
        '
        Me.ButtonC9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC9.ForeColor = System.Drawing.Color.Black
        Me.ButtonC9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC9.Location = New System.Drawing.Point(6, 64)
        Me.ButtonC9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC9.Name = "ButtonC9"
        Me.ButtonC9.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC9.TabIndex = 43
        Me.ButtonC9.Text = "ねじれとの関係（ｂ）"
        Me.ButtonC9.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(4, 2)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 17)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "歯面２歯あたり"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC8
        '
        Me.ButtonC8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC8.ForeColor = System.Drawing.Color.Black
        Me.ButtonC8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC8.Location = New System.Drawing.Point(6, 43)
        Me.ButtonC8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC8.Name = "ButtonC8"
        Me.ButtonC8.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC8.TabIndex = 15
        Me.ButtonC8.Text = "ねじれとの関係（ａ）"
        Me.ButtonC8.UseVisualStyleBackColor = False
        '
        'ButtonC7
        '
        Me.ButtonC7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC7.ForeColor = System.Drawing.Color.Black
        Me.ButtonC7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC7.Location = New System.Drawing.Point(6, 22)
        Me.ButtonC7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC7.Name = "ButtonC7"
        Me.ButtonC7.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC7.TabIndex = 16
        Me.ButtonC7.Text = "歯面２歯あたり"
        Me.ButtonC7.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Controls.Add(Me.Label16)
        Me.Panel23.Controls.Add(Me.CategoryButton10)
        Me.Panel23.Location = New System.Drawing.Point(8, 325)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(129, 51)
        Me.Panel23.TabIndex = 35
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(4, 2)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 17)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "転位歯形の場合"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CategoryButton10
        '
        Me.CategoryButton10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.CategoryButton10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.CategoryButton10.ForeColor = System.Drawing.Color.Black
        Me.CategoryButton10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CategoryButton10.Location = New System.Drawing.Point(6, 22)
        Me.CategoryButton10.Margin = New System.Windows.Forms.Padding(0)
        Me.CategoryButton10.Name = "CategoryButton10"
        Me.CategoryButton10.Size = New System.Drawing.Size(116, 21)
        Me.CategoryButton10.TabIndex = 16
        Me.CategoryButton10.Text = "転位歯形の場合"
        Me.CategoryButton10.UseVisualStyleBackColor = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.ButtonC6)
        Me.Panel24.Controls.Add(Me.Label17)
        Me.Panel24.Controls.Add(Me.ButtonC5)
        Me.Panel24.Controls.Add(Me.ButtonC4)
        Me.Panel24.Location = New System.Drawing.Point(8, 135)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(129, 95)
        Me.Panel24.TabIndex = 33
        '
        'ButtonC6
        '
        Me.ButtonC6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC6.ForeColor = System.Drawing.Color.Black
        Me.ButtonC6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC6.Location = New System.Drawing.Point(7, 61)
        Me.ButtonC6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC6.Name = "ButtonC6"
        Me.ButtonC6.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC6.TabIndex = 43
        Me.ButtonC6.Text = "ねじれとの関係（ｂ）"
        Me.ButtonC6.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(4, 2)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 17)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "歯面１歯あたり"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC5
        '
        Me.ButtonC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC5.ForeColor = System.Drawing.Color.Black
        Me.ButtonC5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC5.Location = New System.Drawing.Point(7, 40)
        Me.ButtonC5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC5.Name = "ButtonC5"
        Me.ButtonC5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC5.TabIndex = 15
        Me.ButtonC5.Text = "ねじれとの関係（ａ）"
        Me.ButtonC5.UseVisualStyleBackColor = False
        '
        'ButtonC4
        '
        Me.ButtonC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC4.ForeColor = System.Drawing.Color.Black
        Me.ButtonC4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC4.Location = New System.Drawing.Point(7, 19)
        Me.ButtonC4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC4.Name = "ButtonC4"
        Me.ButtonC4.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC4.TabIndex = 16
        Me.ButtonC4.Text = "歯面１歯あたり"
        Me.ButtonC4.UseVisualStyleBackColor = False
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel25.Controls.Add(Me.Label18)
        Me.Panel25.Controls.Add(Me.ButtonC3)
        Me.Panel25.Location = New System.Drawing.Point(8, 84)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(129, 50)
        Me.Panel25.TabIndex = 31
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(4, 2)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 17)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "解析"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC3
        '
        Me.ButtonC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC3.ForeColor = System.Drawing.Color.White
        Me.ButtonC3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC3.Location = New System.Drawing.Point(7, 19)
        Me.ButtonC3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC3.Name = "ButtonC3"
        Me.ButtonC3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC3.TabIndex = 16
        Me.ButtonC3.Text = "歯あたり"
        Me.ButtonC3.UseVisualStyleBackColor = False
        '
        'ButtonC1
        '
        Me.ButtonC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonC1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonC1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonC1.Name = "ButtonC1"
        Me.ButtonC1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonC1.TabIndex = 26
        Me.ButtonC1.Text = "概要"
        Me.ButtonC1.UseVisualStyleBackColor = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Controls.Add(Me.Label19)
        Me.Panel26.Controls.Add(Me.ButtonC2)
        Me.Panel26.Location = New System.Drawing.Point(8, 33)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(129, 52)
        Me.Panel26.TabIndex = 30
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(4, 2)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 17)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "設定"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC2
        '
        Me.ButtonC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC2.ForeColor = System.Drawing.Color.White
        Me.ButtonC2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC2.Location = New System.Drawing.Point(7, 22)
        Me.ButtonC2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC2.Name = "ButtonC2"
        Me.ButtonC2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC2.TabIndex = 16
        Me.ButtonC2.Text = "詳細設定"
        Me.ButtonC2.UseVisualStyleBackColor = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Navy
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.ButtonCH)
        Me.Panel15.Controls.Add(Me.Label6)
        Me.Panel15.Location = New System.Drawing.Point(3, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(999, 47)
        Me.Panel15.TabIndex = 57
        '
        'ButtonCH
        '
        Me.ButtonCH.BackColor = System.Drawing.Color.Navy
        Me.ButtonCH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonCH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonCH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonCH.Name = "ButtonCH"
        Me.ButtonCH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonCH.TabIndex = 16
        Me.ButtonCH.Text = "Back　ホームへ"
        Me.ButtonCH.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Navy
        Me.Label6.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(4, 2)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(276, 43)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "歯あたり"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox3.TabIndex = 55
        Me.PictureBox3.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.AllowDrop = True
        Me.TextBox2.Location = New System.Drawing.Point(156, 55)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(422, 557)
        Me.TextBox2.TabIndex = 54
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel11)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "切り下げ"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Controls.Add(Me.Panel16)
        Me.Panel11.Controls.Add(Me.PictureBox4)
        Me.Panel11.Controls.Add(Me.TextBox3)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1015, 648)
        Me.Panel11.TabIndex = 60
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Controls.Add(Me.Panel27)
        Me.Panel12.Controls.Add(Me.Panel29)
        Me.Panel12.Controls.Add(Me.ButtonD1)
        Me.Panel12.Controls.Add(Me.Panel30)
        Me.Panel12.Location = New System.Drawing.Point(3, 55)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(147, 554)
        Me.Panel12.TabIndex = 66
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.ButtonD12)
        Me.Panel13.Controls.Add(Me.ButtonD11)
        Me.Panel13.Controls.Add(Me.ButtonD8)
        Me.Panel13.Controls.Add(Me.Label4)
        Me.Panel13.Controls.Add(Me.ButtonD10)
        Me.Panel13.Controls.Add(Me.ButtonD7)
        Me.Panel13.Controls.Add(Me.ButtonD9)
        Me.Panel13.Location = New System.Drawing.Point(8, 198)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(129, 159)
        Me.Panel13.TabIndex = 36
        '
        'ButtonD12
        '
        Me.ButtonD12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD12.ForeColor = System.Drawing.Color.Black
        Me.ButtonD12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD12.Location = New System.Drawing.Point(7, 124)
        Me.ButtonD12.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD12.Name = "ButtonD12"
        Me.ButtonD12.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD12.TabIndex = 45
        Me.ButtonD12.Text = "条数と切り下げ"
        Me.ButtonD12.UseVisualStyleBackColor = False
        '
        'ButtonD11
        '
        Me.ButtonD11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD11.ForeColor = System.Drawing.Color.Black
        Me.ButtonD11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD11.Location = New System.Drawing.Point(7, 103)
        Me.ButtonD11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD11.Name = "ButtonD11"
        Me.ButtonD11.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD11.TabIndex = 46
        Me.ButtonD11.Text = "ねじれ角と切り下げ"
        Me.ButtonD11.UseVisualStyleBackColor = False
        '
        'ButtonD8
        '
        Me.ButtonD8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD8.ForeColor = System.Drawing.Color.Black
        Me.ButtonD8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD8.Location = New System.Drawing.Point(7, 40)
        Me.ButtonD8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD8.Name = "ButtonD8"
        Me.ButtonD8.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD8.TabIndex = 44
        Me.ButtonD8.Text = "転位と切り下げ"
        Me.ButtonD8.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(4, 2)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 17)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "詳細"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD10
        '
        Me.ButtonD10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD10.ForeColor = System.Drawing.Color.Black
        Me.ButtonD10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD10.Location = New System.Drawing.Point(7, 82)
        Me.ButtonD10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD10.Name = "ButtonD10"
        Me.ButtonD10.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD10.TabIndex = 15
        Me.ButtonD10.Text = "圧力角と切り下げ"
        Me.ButtonD10.UseVisualStyleBackColor = False
        '
        'ButtonD7
        '
        Me.ButtonD7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD7.ForeColor = System.Drawing.Color.Black
        Me.ButtonD7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD7.Location = New System.Drawing.Point(7, 19)
        Me.ButtonD7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD7.Name = "ButtonD7"
        Me.ButtonD7.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD7.TabIndex = 16
        Me.ButtonD7.Text = "切り下げ発生原理"
        Me.ButtonD7.UseVisualStyleBackColor = False
        '
        'ButtonD9
        '
        Me.ButtonD9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD9.ForeColor = System.Drawing.Color.Black
        Me.ButtonD9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD9.Location = New System.Drawing.Point(7, 61)
        Me.ButtonD9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD9.Name = "ButtonD9"
        Me.ButtonD9.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD9.TabIndex = 16
        Me.ButtonD9.Text = "歯数と切り下げ"
        Me.ButtonD9.UseVisualStyleBackColor = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel27.Controls.Add(Me.Label20)
        Me.Panel27.Controls.Add(Me.ButtonD13)
        Me.Panel27.Location = New System.Drawing.Point(8, 357)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(129, 51)
        Me.Panel27.TabIndex = 35
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(4, 2)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 17)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "応用"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD13
        '
        Me.ButtonD13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD13.ForeColor = System.Drawing.Color.Black
        Me.ButtonD13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD13.Location = New System.Drawing.Point(7, 19)
        Me.ButtonD13.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD13.Name = "ButtonD13"
        Me.ButtonD13.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD13.TabIndex = 16
        Me.ButtonD13.Text = "歯面基準と切り下げ"
        Me.ButtonD13.UseVisualStyleBackColor = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.ButtonD4)
        Me.Panel29.Controls.Add(Me.Label22)
        Me.Panel29.Controls.Add(Me.ButtonD6)
        Me.Panel29.Controls.Add(Me.ButtonD3)
        Me.Panel29.Controls.Add(Me.ButtonD5)
        Me.Panel29.Location = New System.Drawing.Point(8, 84)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(129, 112)
        Me.Panel29.TabIndex = 31
        '
        'ButtonD4
        '
        Me.ButtonD4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD4.ForeColor = System.Drawing.Color.White
        Me.ButtonD4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD4.Location = New System.Drawing.Point(7, 40)
        Me.ButtonD4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD4.Name = "ButtonD4"
        Me.ButtonD4.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD4.TabIndex = 44
        Me.ButtonD4.Text = "切り下げ②"
        Me.ButtonD4.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(4, 2)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 17)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "解析"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD6
        '
        Me.ButtonD6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD6.ForeColor = System.Drawing.Color.White
        Me.ButtonD6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD6.Location = New System.Drawing.Point(7, 82)
        Me.ButtonD6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD6.Name = "ButtonD6"
        Me.ButtonD6.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD6.TabIndex = 15
        Me.ButtonD6.Text = "形状図"
        Me.ButtonD6.UseVisualStyleBackColor = False
        '
        'ButtonD3
        '
        Me.ButtonD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD3.ForeColor = System.Drawing.Color.White
        Me.ButtonD3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD3.Location = New System.Drawing.Point(7, 19)
        Me.ButtonD3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD3.Name = "ButtonD3"
        Me.ButtonD3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD3.TabIndex = 16
        Me.ButtonD3.Text = "切り下げ①"
        Me.ButtonD3.UseVisualStyleBackColor = False
        '
        'ButtonD5
        '
        Me.ButtonD5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD5.ForeColor = System.Drawing.Color.White
        Me.ButtonD5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD5.Location = New System.Drawing.Point(7, 61)
        Me.ButtonD5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD5.Name = "ButtonD5"
        Me.ButtonD5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD5.TabIndex = 16
        Me.ButtonD5.Text = "特性図"
        Me.ButtonD5.UseVisualStyleBackColor = False
        '
        'ButtonD1
        '
        Me.ButtonD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonD1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonD1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonD1.Name = "ButtonD1"
        Me.ButtonD1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonD1.TabIndex = 26
        Me.ButtonD1.Text = "概要"
        Me.ButtonD1.UseVisualStyleBackColor = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Label23)
        Me.Panel30.Controls.Add(Me.ButtonD2)
        Me.Panel30.Location = New System.Drawing.Point(8, 33)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(129, 51)
        Me.Panel30.TabIndex = 30
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(4, 2)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 17)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "設定"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD2
        '
        Me.ButtonD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD2.ForeColor = System.Drawing.Color.White
        Me.ButtonD2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD2.Location = New System.Drawing.Point(7, 22)
        Me.ButtonD2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD2.Name = "ButtonD2"
        Me.ButtonD2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD2.TabIndex = 16
        Me.ButtonD2.Text = "詳細設定"
        Me.ButtonD2.UseVisualStyleBackColor = False
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Navy
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel16.Controls.Add(Me.ButtonDH)
        Me.Panel16.Controls.Add(Me.Label7)
        Me.Panel16.Location = New System.Drawing.Point(3, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(999, 47)
        Me.Panel16.TabIndex = 57
        '
        'ButtonDH
        '
        Me.ButtonDH.BackColor = System.Drawing.Color.Navy
        Me.ButtonDH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonDH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonDH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonDH.Name = "ButtonDH"
        Me.ButtonDH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonDH.TabIndex = 16
        Me.ButtonDH.Text = "Back　ホームへ"
        Me.ButtonDH.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Navy
        Me.Label7.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(4, 2)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(276, 43)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "切り下げ"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox4.TabIndex = 55
        Me.PictureBox4.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.AllowDrop = True
        Me.TextBox3.Location = New System.Drawing.Point(156, 55)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox3.Size = New System.Drawing.Size(422, 557)
        Me.TextBox3.TabIndex = 54
        '
        'HelpManualForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1023, 646)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "HelpManualForm"
        Me.Text = "解析Ⅱ取説"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
