Partial Class HomeManualForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ButtonE4b = New System.Windows.Forms.Button()
        Me.ButtonE3b = New System.Windows.Forms.Button()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ButtonE9b = New System.Windows.Forms.Button()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.ButtonE6b = New System.Windows.Forms.Button()
        Me.ButtonE5b = New System.Windows.Forms.Button()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ButtonE8b = New System.Windows.Forms.Button()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ButtonE2b = New System.Windows.Forms.Button()
        Me.ButtonE1b = New System.Windows.Forms.Button()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.ButtonESb = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox4b = New System.Windows.Forms.PictureBox()
        Me.TextBox4b = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel51 = New System.Windows.Forms.Panel()
        Me.Panel53 = New System.Windows.Forms.Panel()
        Me.Panel55 = New System.Windows.Forms.Panel()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Panel57 = New System.Windows.Forms.Panel()
        Me.ButtonDS2 = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Panel58 = New System.Windows.Forms.Panel()
        Me.Button14b = New System.Windows.Forms.Button()
        Me.Button17b = New System.Windows.Forms.Button()
        Me.Button18b = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel56 = New System.Windows.Forms.Panel()
        Me.Panel52 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button19b = New System.Windows.Forms.Button()
        Me.Panel50 = New System.Windows.Forms.Panel()
        Me.ButtonFSb = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox5b = New System.Windows.Forms.PictureBox()
        Me.TextBox5b = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonAH = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ButtonA18 = New System.Windows.Forms.Button()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonA3 = New System.Windows.Forms.Button()
        Me.ButtonA17 = New System.Windows.Forms.Button()
        Me.ButtonA16 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ButtonA15 = New System.Windows.Forms.Button()
        Me.ButtonA13 = New System.Windows.Forms.Button()
        Me.ButtonA12 = New System.Windows.Forms.Button()
        Me.ButtonA11 = New System.Windows.Forms.Button()
        Me.ButtonA14 = New System.Windows.Forms.Button()
        Me.ButtonA10 = New System.Windows.Forms.Button()
        Me.ButtonA8 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ButtonA7 = New System.Windows.Forms.Button()
        Me.ButtonA6 = New System.Windows.Forms.Button()
        Me.ButtonA9 = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ButtonA5 = New System.Windows.Forms.Button()
        Me.ButtonA4 = New System.Windows.Forms.Button()
        Me.ButtonA1 = New System.Windows.Forms.Button()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ButtonA2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ButtonB12 = New System.Windows.Forms.Button()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.ButtonB9 = New System.Windows.Forms.Button()
        Me.ButtonB7 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ButtonB6 = New System.Windows.Forms.Button()
        Me.ButtonB5 = New System.Windows.Forms.Button()
        Me.ButtonB8 = New System.Windows.Forms.Button()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ButtonB4 = New System.Windows.Forms.Button()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ButtonB3 = New System.Windows.Forms.Button()
        Me.ButtonB11 = New System.Windows.Forms.Button()
        Me.ButtonB10 = New System.Windows.Forms.Button()
        Me.ButtonB1 = New System.Windows.Forms.Button()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ButtonB2 = New System.Windows.Forms.Button()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.ButtonBH = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SectionCButton17 = New System.Windows.Forms.Button()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.SectionCButton16 = New System.Windows.Forms.Button()
        Me.ButtonC5 = New System.Windows.Forms.Button()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.ButtonC8 = New System.Windows.Forms.Button()
        Me.SectionCButton13 = New System.Windows.Forms.Button()
        Me.ButtonC7 = New System.Windows.Forms.Button()
        Me.SectionCButton11 = New System.Windows.Forms.Button()
        Me.ButtonC6 = New System.Windows.Forms.Button()
        Me.SectionCButton15 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SectionCButton14 = New System.Windows.Forms.Button()
        Me.SectionCButton10 = New System.Windows.Forms.Button()
        Me.ButtonC9 = New System.Windows.Forms.Button()
        Me.SectionCButton12 = New System.Windows.Forms.Button()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.ButtonC4 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ButtonC3 = New System.Windows.Forms.Button()
        Me.ButtonC1 = New System.Windows.Forms.Button()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ButtonC2 = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.ButtonCH = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.ButtonD14 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonD13 = New System.Windows.Forms.Button()
        Me.ButtonD12 = New System.Windows.Forms.Button()
        Me.ButtonD15 = New System.Windows.Forms.Button()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ButtonD11 = New System.Windows.Forms.Button()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.ButtonD8 = New System.Windows.Forms.Button()
        Me.ButtonD9 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ButtonD7 = New System.Windows.Forms.Button()
        Me.ButtonD6 = New System.Windows.Forms.Button()
        Me.ButtonD10 = New System.Windows.Forms.Button()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ButtonD5 = New System.Windows.Forms.Button()
        Me.ButtonD4 = New System.Windows.Forms.Button()
        Me.ButtonD3 = New System.Windows.Forms.Button()
        Me.ButtonD1 = New System.Windows.Forms.Button()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ButtonD2 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ButtonDH = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ButtonE10 = New System.Windows.Forms.Button()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ButtonE9 = New System.Windows.Forms.Button()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.ButtonE7 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ButtonE6 = New System.Windows.Forms.Button()
        Me.ButtonE5 = New System.Windows.Forms.Button()
        Me.ButtonE8 = New System.Windows.Forms.Button()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.ButtonE4 = New System.Windows.Forms.Button()
        Me.ButtonE3 = New System.Windows.Forms.Button()
        Me.ButtonE1 = New System.Windows.Forms.Button()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.ButtonE2 = New System.Windows.Forms.Button()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.ButtonEH = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        CType(Me.PictureBox4b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.Panel57.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.Panel50.SuspendLayout()
        CType(Me.PictureBox5b, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel17.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(1, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1021, 644)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel41)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "外形"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel41.Controls.Add(Me.Panel42)
        Me.Panel41.Controls.Add(Me.Panel48)
        Me.Panel41.Controls.Add(Me.PictureBox4b)
        Me.Panel41.Controls.Add(Me.TextBox4b)
        Me.Panel41.Location = New System.Drawing.Point(2, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(1015, 648)
        Me.Panel41.TabIndex = 61
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel42.Controls.Add(Me.Panel43)
        Me.Panel42.Controls.Add(Me.Panel44)
        Me.Panel42.Controls.Add(Me.Panel45)
        Me.Panel42.Controls.Add(Me.Panel46)
        Me.Panel42.Controls.Add(Me.Panel47)
        Me.Panel42.Controls.Add(Me.ButtonE1b)
        Me.Panel42.Location = New System.Drawing.Point(3, 55)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(147, 554)
        Me.Panel42.TabIndex = 61
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel43.Controls.Add(Me.Label31)
        Me.Panel43.Controls.Add(Me.ButtonE4b)
        Me.Panel43.Controls.Add(Me.ButtonE3b)
        Me.Panel43.Location = New System.Drawing.Point(8, 84)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(129, 71)
        Me.Panel43.TabIndex = 36
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(4, 2)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 17)
        Me.Label31.TabIndex = 42
        Me.Label31.Text = "解析"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE4b
        '
        Me.ButtonE4b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE4b.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE4b.ForeColor = System.Drawing.Color.White
        Me.ButtonE4b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE4b.Location = New System.Drawing.Point(6, 44)
        Me.ButtonE4b.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE4b.Name = "ButtonE4b"
        Me.ButtonE4b.Size = New System.Drawing.Size(115, 21)
        Me.ButtonE4b.TabIndex = 15
        Me.ButtonE4b.Text = "外形諸図Ｂ"
        Me.ButtonE4b.UseVisualStyleBackColor = False
        '
        'ButtonE3b
        '
        Me.ButtonE3b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE3b.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE3b.ForeColor = System.Drawing.Color.White
        Me.ButtonE3b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE3b.Location = New System.Drawing.Point(6, 22)
        Me.ButtonE3b.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE3b.Name = "ButtonE3b"
        Me.ButtonE3b.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE3b.TabIndex = 16
        Me.ButtonE3b.Text = "外形諸図Ａ"
        Me.ButtonE3b.UseVisualStyleBackColor = False
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel44.Controls.Add(Me.Label32)
        Me.Panel44.Controls.Add(Me.ButtonE9b)
        Me.Panel44.Location = New System.Drawing.Point(8, 293)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(129, 51)
        Me.Panel44.TabIndex = 35
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(4, 2)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 17)
        Me.Label32.TabIndex = 42
        Me.Label32.Text = "応用"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE9b
        '
        Me.ButtonE9b.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE9b.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE9b.ForeColor = System.Drawing.Color.Black
        Me.ButtonE9b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE9b.Location = New System.Drawing.Point(5, 19)
        Me.ButtonE9b.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE9b.Name = "ButtonE9b"
        Me.ButtonE9b.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE9b.TabIndex = 16
        Me.ButtonE9b.Text = "外形と歯面"
        Me.ButtonE9b.UseVisualStyleBackColor = False
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel45.Controls.Add(Me.Button1)
        Me.Panel45.Controls.Add(Me.Label33)
        Me.Panel45.Controls.Add(Me.ButtonE6b)
        Me.Panel45.Controls.Add(Me.ButtonE5b)
        Me.Panel45.Location = New System.Drawing.Point(8, 154)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(129, 90)
        Me.Panel45.TabIndex = 34
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(6, 65)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(115, 21)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "歯幅と外形"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(4, 2)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 17)
        Me.Label33.TabIndex = 42
        Me.Label33.Text = "詳細"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE6b
        '
        Me.ButtonE6b.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE6b.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE6b.ForeColor = System.Drawing.Color.Black
        Me.ButtonE6b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE6b.Location = New System.Drawing.Point(6, 42)
        Me.ButtonE6b.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE6b.Name = "ButtonE6b"
        Me.ButtonE6b.Size = New System.Drawing.Size(115, 21)
        Me.ButtonE6b.TabIndex = 15
        Me.ButtonE6b.Text = "バランス設計"
        Me.ButtonE6b.UseVisualStyleBackColor = False
        '
        'ButtonE5b
        '
        Me.ButtonE5b.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE5b.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE5b.ForeColor = System.Drawing.Color.Black
        Me.ButtonE5b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE5b.Location = New System.Drawing.Point(6, 21)
        Me.ButtonE5b.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE5b.Name = "ButtonE5b"
        Me.ButtonE5b.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE5b.TabIndex = 16
        Me.ButtonE5b.Text = "寸法"
        Me.ButtonE5b.UseVisualStyleBackColor = False
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel46.Controls.Add(Me.Label34)
        Me.Panel46.Controls.Add(Me.ButtonE8b)
        Me.Panel46.Location = New System.Drawing.Point(8, 243)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(129, 51)
        Me.Panel46.TabIndex = 32
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label34.Location = New System.Drawing.Point(4, 2)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(100, 17)
        Me.Label34.TabIndex = 42
        Me.Label34.Text = "転位歯形の場合"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE8b
        '
        Me.ButtonE8b.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE8b.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE8b.ForeColor = System.Drawing.Color.Black
        Me.ButtonE8b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE8b.Location = New System.Drawing.Point(5, 19)
        Me.ButtonE8b.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE8b.Name = "ButtonE8b"
        Me.ButtonE8b.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE8b.TabIndex = 16
        Me.ButtonE8b.Text = "転位歯形の場合"
        Me.ButtonE8b.UseVisualStyleBackColor = False
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel47.Controls.Add(Me.Label35)
        Me.Panel47.Controls.Add(Me.ButtonE2b)
        Me.Panel47.Location = New System.Drawing.Point(8, 33)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(129, 53)
        Me.Panel47.TabIndex = 31
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(4, 2)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 17)
        Me.Label35.TabIndex = 42
        Me.Label35.Text = "設定"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE2b
        '
        Me.ButtonE2b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE2b.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE2b.ForeColor = System.Drawing.Color.White
        Me.ButtonE2b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE2b.Location = New System.Drawing.Point(6, 22)
        Me.ButtonE2b.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE2b.Name = "ButtonE2b"
        Me.ButtonE2b.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE2b.TabIndex = 16
        Me.ButtonE2b.Text = "詳細設定"
        Me.ButtonE2b.UseVisualStyleBackColor = False
        '
        'ButtonE1b
        '
        Me.ButtonE1b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE1b.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonE1b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonE1b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE1b.Location = New System.Drawing.Point(8, 3)
        Me.ButtonE1b.Name = "ButtonE1b"
        Me.ButtonE1b.Size = New System.Drawing.Size(129, 24)
        Me.ButtonE1b.TabIndex = 26
        Me.ButtonE1b.Text = "概要"
        Me.ButtonE1b.UseVisualStyleBackColor = False
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Navy
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel48.Controls.Add(Me.ButtonESb)
        Me.Panel48.Controls.Add(Me.Label36)
        Me.Panel48.Location = New System.Drawing.Point(3, 2)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(999, 47)
        Me.Panel48.TabIndex = 57
        '
        'ButtonESb
        '
        Me.ButtonESb.BackColor = System.Drawing.Color.Navy
        Me.ButtonESb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonESb.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonESb.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonESb.Location = New System.Drawing.Point(889, 4)
        Me.ButtonESb.Name = "ButtonESb"
        Me.ButtonESb.Size = New System.Drawing.Size(100, 27)
        Me.ButtonESb.TabIndex = 16
        Me.ButtonESb.Text = "Back　ホームへ"
        Me.ButtonESb.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Navy
        Me.Label36.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.ForeColor = System.Drawing.Color.Yellow
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(4, 5)
        Me.Label36.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(276, 43)
        Me.Label36.TabIndex = 6
        Me.Label36.Text = "外形設計"
        '
        'PictureBox4b
        '
        Me.PictureBox4b.BackColor = System.Drawing.Color.White
        Me.PictureBox4b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4b.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox4b.Name = "PictureBox4b"
        Me.PictureBox4b.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox4b.TabIndex = 55
        Me.PictureBox4b.TabStop = False
        '
        'TextBox4b
        '
        Me.TextBox4b.AllowDrop = True
        Me.TextBox4b.Location = New System.Drawing.Point(156, 55)
        Me.TextBox4b.Multiline = True
        Me.TextBox4b.Name = "TextBox4b"
        Me.TextBox4b.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox4b.Size = New System.Drawing.Size(422, 557)
        Me.TextBox4b.TabIndex = 54
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel51)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "諸量"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel51.Controls.Add(Me.Panel53)
        Me.Panel51.Controls.Add(Me.Panel57)
        Me.Panel51.Controls.Add(Me.PictureBox7)
        Me.Panel51.Controls.Add(Me.TextBox7)
        Me.Panel51.Location = New System.Drawing.Point(0, 0)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(1015, 648)
        Me.Panel51.TabIndex = 64
        '
        'Panel53
        '
        Me.Panel53.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel53.Controls.Add(Me.Panel55)
        Me.Panel53.Controls.Add(Me.Button23)
        Me.Panel53.Location = New System.Drawing.Point(3, 55)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(147, 554)
        Me.Panel53.TabIndex = 60
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel55.Controls.Add(Me.Button21)
        Me.Panel55.Controls.Add(Me.Label41)
        Me.Panel55.Controls.Add(Me.Button54)
        Me.Panel55.Location = New System.Drawing.Point(10, 33)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(129, 75)
        Me.Panel55.TabIndex = 61
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(6, 19)
        Me.Button21.Margin = New System.Windows.Forms.Padding(0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(116, 21)
        Me.Button21.TabIndex = 64
        Me.Button21.Text = "主要諸元"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(4, 2)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 17)
        Me.Label41.TabIndex = 42
        Me.Label41.Text = "画面"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button54.ForeColor = System.Drawing.Color.White
        Me.Button54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button54.Location = New System.Drawing.Point(6, 40)
        Me.Button54.Margin = New System.Windows.Forms.Padding(0)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(116, 21)
        Me.Button54.TabIndex = 16
        Me.Button54.Text = "諸量表示"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button23.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button23.Location = New System.Drawing.Point(10, 3)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(129, 24)
        Me.Button23.TabIndex = 63
        Me.Button23.Text = "概要"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Panel57
        '
        Me.Panel57.BackColor = System.Drawing.Color.Navy
        Me.Panel57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel57.Controls.Add(Me.ButtonDS2)
        Me.Panel57.Controls.Add(Me.Label42)
        Me.Panel57.Location = New System.Drawing.Point(3, 2)
        Me.Panel57.Name = "Panel57"
        Me.Panel57.Size = New System.Drawing.Size(999, 47)
        Me.Panel57.TabIndex = 57
        '
        'ButtonDS2
        '
        Me.ButtonDS2.BackColor = System.Drawing.Color.Navy
        Me.ButtonDS2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDS2.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonDS2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonDS2.Location = New System.Drawing.Point(889, 4)
        Me.ButtonDS2.Name = "ButtonDS2"
        Me.ButtonDS2.Size = New System.Drawing.Size(100, 27)
        Me.ButtonDS2.TabIndex = 16
        Me.ButtonDS2.Text = "Back　ホームへ"
        Me.ButtonDS2.UseVisualStyleBackColor = False
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Navy
        Me.Label42.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label42.ForeColor = System.Drawing.Color.Yellow
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(4, 0)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(276, 43)
        Me.Label42.TabIndex = 6
        Me.Label42.Text = "諸量"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox7.TabIndex = 55
        Me.PictureBox7.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.AllowDrop = True
        Me.TextBox7.Location = New System.Drawing.Point(156, 55)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox7.Size = New System.Drawing.Size(422, 557)
        Me.TextBox7.TabIndex = 54
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel49)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "各種設計"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel49
        '
        Me.Panel49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel49.Controls.Add(Me.Panel58)
        Me.Panel49.Controls.Add(Me.Panel56)
        Me.Panel49.Controls.Add(Me.Panel50)
        Me.Panel49.Controls.Add(Me.PictureBox5b)
        Me.Panel49.Controls.Add(Me.TextBox5b)
        Me.Panel49.Location = New System.Drawing.Point(2, 0)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(1015, 648)
        Me.Panel49.TabIndex = 61
        '
        'Panel58
        '
        Me.Panel58.BackColor = System.Drawing.Color.Gray
        Me.Panel58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel58.Controls.Add(Me.Button14b)
        Me.Panel58.Controls.Add(Me.Button17b)
        Me.Panel58.Controls.Add(Me.Button18b)
        Me.Panel58.Controls.Add(Me.Label37)
        Me.Panel58.Enabled = False
        Me.Panel58.Location = New System.Drawing.Point(167, 73)
        Me.Panel58.Name = "Panel58"
        Me.Panel58.Size = New System.Drawing.Size(129, 95)
        Me.Panel58.TabIndex = 31
        Me.Panel58.Visible = False
        '
        'Button14b
        '
        Me.Button14b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button14b.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button14b.ForeColor = System.Drawing.Color.White
        Me.Button14b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button14b.Location = New System.Drawing.Point(7, 64)
        Me.Button14b.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14b.Name = "Button14b"
        Me.Button14b.Size = New System.Drawing.Size(115, 21)
        Me.Button14b.TabIndex = 54
        Me.Button14b.Text = "各種設計３"
        Me.Button14b.UseVisualStyleBackColor = False
        '
        'Button17b
        '
        Me.Button17b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button17b.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button17b.ForeColor = System.Drawing.Color.White
        Me.Button17b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button17b.Location = New System.Drawing.Point(7, 43)
        Me.Button17b.Margin = New System.Windows.Forms.Padding(0)
        Me.Button17b.Name = "Button17b"
        Me.Button17b.Size = New System.Drawing.Size(115, 21)
        Me.Button17b.TabIndex = 51
        Me.Button17b.Text = "各種設計２"
        Me.Button17b.UseVisualStyleBackColor = False
        '
        'Button18b
        '
        Me.Button18b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button18b.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button18b.ForeColor = System.Drawing.Color.White
        Me.Button18b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button18b.Location = New System.Drawing.Point(7, 22)
        Me.Button18b.Margin = New System.Windows.Forms.Padding(0)
        Me.Button18b.Name = "Button18b"
        Me.Button18b.Size = New System.Drawing.Size(116, 21)
        Me.Button18b.TabIndex = 53
        Me.Button18b.Text = "各種設計１"
        Me.Button18b.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(4, 2)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 17)
        Me.Label37.TabIndex = 42
        Me.Label37.Text = "各種設計"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel56
        '
        Me.Panel56.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel56.Controls.Add(Me.Panel52)
        Me.Panel56.Controls.Add(Me.Button19b)
        Me.Panel56.Location = New System.Drawing.Point(3, 55)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(147, 554)
        Me.Panel56.TabIndex = 62
        '
        'Panel52
        '
        Me.Panel52.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel52.Controls.Add(Me.Button6)
        Me.Panel52.Controls.Add(Me.Button7)
        Me.Panel52.Controls.Add(Me.Button2)
        Me.Panel52.Controls.Add(Me.Button3)
        Me.Panel52.Controls.Add(Me.Button4)
        Me.Panel52.Controls.Add(Me.Label39)
        Me.Panel52.Location = New System.Drawing.Point(8, 33)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(129, 143)
        Me.Panel52.TabIndex = 32
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(7, 106)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(115, 21)
        Me.Button6.TabIndex = 55
        Me.Button6.Text = "バックラッシュ"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(7, 85)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(116, 21)
        Me.Button7.TabIndex = 56
        Me.Button7.Text = "各種歯幅"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(7, 64)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(115, 21)
        Me.Button2.TabIndex = 54
        Me.Button2.Text = "最小歯数"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(7, 43)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(115, 21)
        Me.Button3.TabIndex = 51
        Me.Button3.Text = "切り下げ指標"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(7, 22)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(116, 21)
        Me.Button4.TabIndex = 53
        Me.Button4.Text = "かみあい率"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label39.Location = New System.Drawing.Point(4, 2)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(100, 17)
        Me.Label39.TabIndex = 42
        Me.Label39.Text = "各種設計"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button19b
        '
        Me.Button19b.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button19b.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button19b.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button19b.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button19b.Location = New System.Drawing.Point(8, 3)
        Me.Button19b.Name = "Button19b"
        Me.Button19b.Size = New System.Drawing.Size(129, 24)
        Me.Button19b.TabIndex = 26
        Me.Button19b.Text = "概要"
        Me.Button19b.UseVisualStyleBackColor = False
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.Navy
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel50.Controls.Add(Me.ButtonFSb)
        Me.Panel50.Controls.Add(Me.Label38)
        Me.Panel50.Location = New System.Drawing.Point(3, 2)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(999, 47)
        Me.Panel50.TabIndex = 57
        '
        'ButtonFSb
        '
        Me.ButtonFSb.BackColor = System.Drawing.Color.Navy
        Me.ButtonFSb.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonFSb.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonFSb.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonFSb.Location = New System.Drawing.Point(889, 4)
        Me.ButtonFSb.Name = "ButtonFSb"
        Me.ButtonFSb.Size = New System.Drawing.Size(100, 27)
        Me.ButtonFSb.TabIndex = 16
        Me.ButtonFSb.Text = "Back　ホームへ"
        Me.ButtonFSb.UseVisualStyleBackColor = False
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Navy
        Me.Label38.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.ForeColor = System.Drawing.Color.Yellow
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(4, 0)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(276, 43)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "各種設計"
        '
        'PictureBox5b
        '
        Me.PictureBox5b.BackColor = System.Drawing.Color.White
        Me.PictureBox5b.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5b.Location = New System.Drawing.Point(580, 56)
        Me.PictureBox5b.Name = "PictureBox5b"
        Me.PictureBox5b.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox5b.TabIndex = 55
        Me.PictureBox5b.TabStop = False
        '
        'TextBox5b
        '
        Me.TextBox5b.AllowDrop = True
        Me.TextBox5b.Location = New System.Drawing.Point(156, 55)
        Me.TextBox5b.Multiline = True
        Me.TextBox5b.Name = "TextBox5b"
        Me.TextBox5b.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox5b.Size = New System.Drawing.Size(422, 557)
        Me.TextBox5b.TabIndex = 54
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
        Me.TabPage1.Text = "設計基準"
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
        Me.Label1.Text = "設計基準"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.TextBox77)
        Me.Panel5.Location = New System.Drawing.Point(2, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1015, 648)
        Me.Panel5.TabIndex = 58
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Panel15)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.ButtonA1)
        Me.Panel2.Controls.Add(Me.Panel16)
        Me.Panel2.Location = New System.Drawing.Point(3, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(147, 554)
        Me.Panel2.TabIndex = 60
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.ButtonA18)
        Me.Panel6.Location = New System.Drawing.Point(8, 497)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(129, 51)
        Me.Panel6.TabIndex = 35
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(4, 2)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 17)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "応用"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA18
        '
        Me.ButtonA18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA18.ForeColor = System.Drawing.Color.Black
        Me.ButtonA18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA18.Location = New System.Drawing.Point(6, 19)
        Me.ButtonA18.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA18.Name = "ButtonA18"
        Me.ButtonA18.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA18.TabIndex = 16
        Me.ButtonA18.Text = "設計基準と歯面"
        Me.ButtonA18.UseVisualStyleBackColor = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.Label2)
        Me.Panel15.Controls.Add(Me.ButtonA3)
        Me.Panel15.Controls.Add(Me.ButtonA17)
        Me.Panel15.Controls.Add(Me.ButtonA16)
        Me.Panel15.Location = New System.Drawing.Point(8, 413)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(129, 84)
        Me.Panel15.TabIndex = 34
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(4, 2)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 17)
        Me.Label2.TabIndex = 42
        Me.Label2.Text = "転位歯形の場合"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA3
        '
        Me.ButtonA3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA3.ForeColor = System.Drawing.Color.Black
        Me.ButtonA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA3.Location = New System.Drawing.Point(6, 19)
        Me.ButtonA3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA3.Name = "ButtonA3"
        Me.ButtonA3.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA3.TabIndex = 15
        Me.ButtonA3.Text = "表示タイプ"
        Me.ButtonA3.UseVisualStyleBackColor = False
        '
        'ButtonA17
        '
        Me.ButtonA17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA17.ForeColor = System.Drawing.Color.Black
        Me.ButtonA17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA17.Location = New System.Drawing.Point(6, 59)
        Me.ButtonA17.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA17.Name = "ButtonA17"
        Me.ButtonA17.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA17.TabIndex = 15
        Me.ButtonA17.Text = "左右ねじれ"
        Me.ButtonA17.UseVisualStyleBackColor = False
        '
        'ButtonA16
        '
        Me.ButtonA16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA16.ForeColor = System.Drawing.Color.Black
        Me.ButtonA16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA16.Location = New System.Drawing.Point(6, 38)
        Me.ButtonA16.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA16.Name = "ButtonA16"
        Me.ButtonA16.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA16.TabIndex = 16
        Me.ButtonA16.Text = "左右歯面"
        Me.ButtonA16.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.ButtonA15)
        Me.Panel7.Controls.Add(Me.ButtonA13)
        Me.Panel7.Controls.Add(Me.ButtonA12)
        Me.Panel7.Controls.Add(Me.ButtonA11)
        Me.Panel7.Controls.Add(Me.ButtonA14)
        Me.Panel7.Controls.Add(Me.ButtonA10)
        Me.Panel7.Controls.Add(Me.ButtonA8)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.ButtonA7)
        Me.Panel7.Controls.Add(Me.ButtonA6)
        Me.Panel7.Controls.Add(Me.ButtonA9)
        Me.Panel7.Location = New System.Drawing.Point(8, 150)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(129, 263)
        Me.Panel7.TabIndex = 33
        '
        'ButtonA15
        '
        Me.ButtonA15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA15.ForeColor = System.Drawing.Color.Black
        Me.ButtonA15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA15.Location = New System.Drawing.Point(6, 220)
        Me.ButtonA15.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA15.Name = "ButtonA15"
        Me.ButtonA15.Size = New System.Drawing.Size(115, 39)
        Me.ButtonA15.TabIndex = 49
        Me.ButtonA15.Text = "ねじれ方向と設計基準（ホイール主体）"
        Me.ButtonA15.UseVisualStyleBackColor = False
        '
        'ButtonA13
        '
        Me.ButtonA13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA13.ForeColor = System.Drawing.Color.Black
        Me.ButtonA13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA13.Location = New System.Drawing.Point(6, 163)
        Me.ButtonA13.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA13.Name = "ButtonA13"
        Me.ButtonA13.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA13.TabIndex = 48
        Me.ButtonA13.Text = "ピッチ"
        Me.ButtonA13.UseVisualStyleBackColor = False
        '
        'ButtonA12
        '
        Me.ButtonA12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA12.ForeColor = System.Drawing.Color.Black
        Me.ButtonA12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA12.Location = New System.Drawing.Point(7, 142)
        Me.ButtonA12.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA12.Name = "ButtonA12"
        Me.ButtonA12.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA12.TabIndex = 45
        Me.ButtonA12.Text = "相対速度"
        Me.ButtonA12.UseVisualStyleBackColor = False
        '
        'ButtonA11
        '
        Me.ButtonA11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA11.ForeColor = System.Drawing.Color.Black
        Me.ButtonA11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA11.Location = New System.Drawing.Point(7, 121)
        Me.ButtonA11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA11.Name = "ButtonA11"
        Me.ButtonA11.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA11.TabIndex = 46
        Me.ButtonA11.Text = "ピッチ平面と円筒"
        Me.ButtonA11.UseVisualStyleBackColor = False
        '
        'ButtonA14
        '
        Me.ButtonA14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA14.ForeColor = System.Drawing.Color.Black
        Me.ButtonA14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA14.Location = New System.Drawing.Point(6, 184)
        Me.ButtonA14.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA14.Name = "ButtonA14"
        Me.ButtonA14.Size = New System.Drawing.Size(115, 36)
        Me.ButtonA14.TabIndex = 47
        Me.ButtonA14.Text = "ねじれ方向と設計基準（ウォーム主体）"
        Me.ButtonA14.UseVisualStyleBackColor = False
        '
        'ButtonA10
        '
        Me.ButtonA10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA10.ForeColor = System.Drawing.Color.Black
        Me.ButtonA10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA10.Location = New System.Drawing.Point(7, 100)
        Me.ButtonA10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA10.Name = "ButtonA10"
        Me.ButtonA10.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA10.TabIndex = 44
        Me.ButtonA10.Text = "歯形寸法"
        Me.ButtonA10.UseVisualStyleBackColor = False
        '
        'ButtonA8
        '
        Me.ButtonA8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA8.ForeColor = System.Drawing.Color.Black
        Me.ButtonA8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA8.Location = New System.Drawing.Point(7, 59)
        Me.ButtonA8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA8.Name = "ButtonA8"
        Me.ButtonA8.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA8.TabIndex = 43
        Me.ButtonA8.Text = "進み角とねじれ角"
        Me.ButtonA8.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(4, 2)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 17)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "詳細"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.ButtonA7.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA7.TabIndex = 15
        Me.ButtonA7.Text = "設計基準面構成"
        Me.ButtonA7.UseVisualStyleBackColor = False
        '
        'ButtonA6
        '
        Me.ButtonA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA6.ForeColor = System.Drawing.Color.Black
        Me.ButtonA6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA6.Location = New System.Drawing.Point(7, 19)
        Me.ButtonA6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA6.Name = "ButtonA6"
        Me.ButtonA6.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA6.TabIndex = 16
        Me.ButtonA6.Text = "基準面と基準点"
        Me.ButtonA6.UseVisualStyleBackColor = False
        '
        'ButtonA9
        '
        Me.ButtonA9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA9.ForeColor = System.Drawing.Color.Black
        Me.ButtonA9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA9.Location = New System.Drawing.Point(7, 80)
        Me.ButtonA9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA9.Name = "ButtonA9"
        Me.ButtonA9.Size = New System.Drawing.Size(115, 20)
        Me.ButtonA9.TabIndex = 31
        Me.ButtonA9.Text = "設計基準とラック"
        Me.ButtonA9.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.Label10)
        Me.Panel12.Controls.Add(Me.ButtonA5)
        Me.Panel12.Controls.Add(Me.ButtonA4)
        Me.Panel12.Location = New System.Drawing.Point(8, 82)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(129, 68)
        Me.Panel12.TabIndex = 31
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
        Me.Label10.Text = "解析"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA5
        '
        Me.ButtonA5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA5.ForeColor = System.Drawing.Color.White
        Me.ButtonA5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA5.Location = New System.Drawing.Point(7, 39)
        Me.ButtonA5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA5.Name = "ButtonA5"
        Me.ButtonA5.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA5.TabIndex = 15
        Me.ButtonA5.Text = "設計基準２"
        Me.ButtonA5.UseVisualStyleBackColor = False
        '
        'ButtonA4
        '
        Me.ButtonA4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA4.ForeColor = System.Drawing.Color.White
        Me.ButtonA4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA4.Location = New System.Drawing.Point(7, 18)
        Me.ButtonA4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA4.Name = "ButtonA4"
        Me.ButtonA4.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA4.TabIndex = 16
        Me.ButtonA4.Text = "設計基準"
        Me.ButtonA4.UseVisualStyleBackColor = False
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
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel16.Controls.Add(Me.Label15)
        Me.Panel16.Controls.Add(Me.ButtonA2)
        Me.Panel16.Location = New System.Drawing.Point(8, 33)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(129, 49)
        Me.Panel16.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(4, 2)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 17)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "設定"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA2
        '
        Me.ButtonA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA2.ForeColor = System.Drawing.Color.White
        Me.ButtonA2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA2.Location = New System.Drawing.Point(7, 19)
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
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "歯面基準"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Panel10)
        Me.Panel4.Controls.Add(Me.Panel17)
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1015, 648)
        Me.Panel4.TabIndex = 59
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Panel13)
        Me.Panel10.Controls.Add(Me.Panel21)
        Me.Panel10.Controls.Add(Me.Panel22)
        Me.Panel10.Controls.Add(Me.Panel23)
        Me.Panel10.Controls.Add(Me.ButtonB1)
        Me.Panel10.Controls.Add(Me.Panel24)
        Me.Panel10.Location = New System.Drawing.Point(4, 56)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(147, 554)
        Me.Panel10.TabIndex = 61
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.Label9)
        Me.Panel13.Controls.Add(Me.ButtonB12)
        Me.Panel13.Location = New System.Drawing.Point(8, 371)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(129, 51)
        Me.Panel13.TabIndex = 35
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
        Me.Label9.Text = "応用"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB12
        '
        Me.ButtonB12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB12.ForeColor = System.Drawing.Color.Black
        Me.ButtonB12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB12.Location = New System.Drawing.Point(7, 19)
        Me.ButtonB12.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB12.Name = "ButtonB12"
        Me.ButtonB12.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB12.TabIndex = 16
        Me.ButtonB12.Text = "歯面基準と歯面"
        Me.ButtonB12.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel21.Controls.Add(Me.ButtonB9)
        Me.Panel21.Controls.Add(Me.ButtonB7)
        Me.Panel21.Controls.Add(Me.Label13)
        Me.Panel21.Controls.Add(Me.ButtonB6)
        Me.Panel21.Controls.Add(Me.ButtonB5)
        Me.Panel21.Controls.Add(Me.ButtonB8)
        Me.Panel21.Location = New System.Drawing.Point(8, 132)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(129, 154)
        Me.Panel21.TabIndex = 33
        '
        'ButtonB9
        '
        Me.ButtonB9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB9.ForeColor = System.Drawing.Color.Black
        Me.ButtonB9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB9.Location = New System.Drawing.Point(7, 113)
        Me.ButtonB9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB9.Name = "ButtonB9"
        Me.ButtonB9.Size = New System.Drawing.Size(115, 31)
        Me.ButtonB9.TabIndex = 44
        Me.ButtonB9.Text = "ねじれ方向と歯面基準（ホイール）"
        Me.ButtonB9.UseVisualStyleBackColor = False
        '
        'ButtonB7
        '
        Me.ButtonB7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB7.ForeColor = System.Drawing.Color.Black
        Me.ButtonB7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB7.Location = New System.Drawing.Point(7, 60)
        Me.ButtonB7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB7.Name = "ButtonB7"
        Me.ButtonB7.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB7.TabIndex = 43
        Me.ButtonB7.Text = "基礎平面と接触線"
        Me.ButtonB7.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(4, 2)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 17)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "詳細"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB6
        '
        Me.ButtonB6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB6.ForeColor = System.Drawing.Color.Black
        Me.ButtonB6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB6.Location = New System.Drawing.Point(7, 39)
        Me.ButtonB6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB6.Name = "ButtonB6"
        Me.ButtonB6.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB6.TabIndex = 15
        Me.ButtonB6.Text = "歯面と基礎平面"
        Me.ButtonB6.UseVisualStyleBackColor = False
        '
        'ButtonB5
        '
        Me.ButtonB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB5.ForeColor = System.Drawing.Color.Black
        Me.ButtonB5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB5.Location = New System.Drawing.Point(7, 18)
        Me.ButtonB5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB5.Name = "ButtonB5"
        Me.ButtonB5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB5.TabIndex = 16
        Me.ButtonB5.Text = "歯面基準（詳細）"
        Me.ButtonB5.UseVisualStyleBackColor = False
        '
        'ButtonB8
        '
        Me.ButtonB8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB8.ForeColor = System.Drawing.Color.Black
        Me.ButtonB8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB8.Location = New System.Drawing.Point(7, 81)
        Me.ButtonB8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB8.Name = "ButtonB8"
        Me.ButtonB8.Size = New System.Drawing.Size(115, 32)
        Me.ButtonB8.TabIndex = 31
        Me.ButtonB8.Text = "ねじれ方向と歯面基準（ウォーム）"
        Me.ButtonB8.UseVisualStyleBackColor = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel22.Controls.Add(Me.Label14)
        Me.Panel22.Controls.Add(Me.ButtonB4)
        Me.Panel22.Location = New System.Drawing.Point(8, 81)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(129, 51)
        Me.Panel22.TabIndex = 32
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
        Me.Label14.Text = "解析"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB4
        '
        Me.ButtonB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB4.ForeColor = System.Drawing.Color.White
        Me.ButtonB4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB4.Location = New System.Drawing.Point(7, 19)
        Me.ButtonB4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB4.Name = "ButtonB4"
        Me.ButtonB4.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB4.TabIndex = 16
        Me.ButtonB4.Text = "歯面基準"
        Me.ButtonB4.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Controls.Add(Me.Label16)
        Me.Panel23.Controls.Add(Me.ButtonB3)
        Me.Panel23.Controls.Add(Me.ButtonB11)
        Me.Panel23.Controls.Add(Me.ButtonB10)
        Me.Panel23.Location = New System.Drawing.Point(8, 286)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(129, 85)
        Me.Panel23.TabIndex = 31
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
        'ButtonB3
        '
        Me.ButtonB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB3.ForeColor = System.Drawing.Color.Black
        Me.ButtonB3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB3.Location = New System.Drawing.Point(7, 19)
        Me.ButtonB3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB3.Name = "ButtonB3"
        Me.ButtonB3.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB3.TabIndex = 15
        Me.ButtonB3.Text = "表示タイプ"
        Me.ButtonB3.UseVisualStyleBackColor = False
        '
        'ButtonB11
        '
        Me.ButtonB11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB11.ForeColor = System.Drawing.Color.Black
        Me.ButtonB11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB11.Location = New System.Drawing.Point(7, 60)
        Me.ButtonB11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB11.Name = "ButtonB11"
        Me.ButtonB11.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB11.TabIndex = 15
        Me.ButtonB11.Text = "左右ねじれ"
        Me.ButtonB11.UseVisualStyleBackColor = False
        '
        'ButtonB10
        '
        Me.ButtonB10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB10.ForeColor = System.Drawing.Color.Black
        Me.ButtonB10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB10.Location = New System.Drawing.Point(7, 40)
        Me.ButtonB10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB10.Name = "ButtonB10"
        Me.ButtonB10.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB10.TabIndex = 16
        Me.ButtonB10.Text = "左右歯面"
        Me.ButtonB10.UseVisualStyleBackColor = False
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
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.Label17)
        Me.Panel24.Controls.Add(Me.ButtonB2)
        Me.Panel24.Location = New System.Drawing.Point(8, 33)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(129, 48)
        Me.Panel24.TabIndex = 30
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
        Me.Label17.Text = "設定"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB2
        '
        Me.ButtonB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB2.ForeColor = System.Drawing.Color.White
        Me.ButtonB2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB2.Location = New System.Drawing.Point(7, 19)
        Me.ButtonB2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB2.Name = "ButtonB2"
        Me.ButtonB2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB2.TabIndex = 16
        Me.ButtonB2.Text = "詳細設定"
        Me.ButtonB2.UseVisualStyleBackColor = False
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Navy
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Controls.Add(Me.ButtonBH)
        Me.Panel17.Controls.Add(Me.Label6)
        Me.Panel17.Location = New System.Drawing.Point(4, 4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(999, 47)
        Me.Panel17.TabIndex = 57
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
        Me.Label6.Text = "歯面基準"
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
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel11)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "歯面"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.Panel25)
        Me.Panel11.Controls.Add(Me.Panel18)
        Me.Panel11.Controls.Add(Me.PictureBox4)
        Me.Panel11.Controls.Add(Me.TextBox3)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1015, 648)
        Me.Panel11.TabIndex = 59
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel25.Controls.Add(Me.Panel9)
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Controls.Add(Me.Panel28)
        Me.Panel25.Controls.Add(Me.Panel30)
        Me.Panel25.Controls.Add(Me.ButtonC1)
        Me.Panel25.Controls.Add(Me.Panel31)
        Me.Panel25.Location = New System.Drawing.Point(3, 55)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(147, 554)
        Me.Panel25.TabIndex = 61
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Label5)
        Me.Panel9.Controls.Add(Me.SectionCButton17)
        Me.Panel9.Location = New System.Drawing.Point(8, 482)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(129, 51)
        Me.Panel9.TabIndex = 36
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(4, 2)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 17)
        Me.Label5.TabIndex = 42
        Me.Label5.Text = "多条ウォームの場合"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SectionCButton17
        '
        Me.SectionCButton17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SectionCButton17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.SectionCButton17.ForeColor = System.Drawing.Color.Black
        Me.SectionCButton17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SectionCButton17.Location = New System.Drawing.Point(7, 19)
        Me.SectionCButton17.Margin = New System.Windows.Forms.Padding(0)
        Me.SectionCButton17.Name = "SectionCButton17"
        Me.SectionCButton17.Size = New System.Drawing.Size(116, 21)
        Me.SectionCButton17.TabIndex = 16
        Me.SectionCButton17.Text = "多条ウォームの場合"
        Me.SectionCButton17.UseVisualStyleBackColor = False
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Controls.Add(Me.Label18)
        Me.Panel26.Controls.Add(Me.SectionCButton16)
        Me.Panel26.Controls.Add(Me.ButtonC5)
        Me.Panel26.Location = New System.Drawing.Point(8, 413)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(129, 69)
        Me.Panel26.TabIndex = 35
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
        Me.Label18.Text = "転位歯形の場合"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SectionCButton16
        '
        Me.SectionCButton16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SectionCButton16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.SectionCButton16.ForeColor = System.Drawing.Color.Black
        Me.SectionCButton16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SectionCButton16.Location = New System.Drawing.Point(7, 40)
        Me.SectionCButton16.Margin = New System.Windows.Forms.Padding(0)
        Me.SectionCButton16.Name = "SectionCButton16"
        Me.SectionCButton16.Size = New System.Drawing.Size(115, 21)
        Me.SectionCButton16.TabIndex = 16
        Me.SectionCButton16.Text = "転位歯形の場合"
        Me.SectionCButton16.UseVisualStyleBackColor = False
        '
        'ButtonC5
        '
        Me.ButtonC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC5.ForeColor = System.Drawing.Color.Black
        Me.ButtonC5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC5.Location = New System.Drawing.Point(7, 19)
        Me.ButtonC5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC5.Name = "ButtonC5"
        Me.ButtonC5.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC5.TabIndex = 29
        Me.ButtonC5.Text = "表示タイプ"
        Me.ButtonC5.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel28.Controls.Add(Me.ButtonC8)
        Me.Panel28.Controls.Add(Me.SectionCButton13)
        Me.Panel28.Controls.Add(Me.ButtonC7)
        Me.Panel28.Controls.Add(Me.SectionCButton11)
        Me.Panel28.Controls.Add(Me.ButtonC6)
        Me.Panel28.Controls.Add(Me.SectionCButton15)
        Me.Panel28.Controls.Add(Me.Label20)
        Me.Panel28.Controls.Add(Me.SectionCButton14)
        Me.Panel28.Controls.Add(Me.SectionCButton10)
        Me.Panel28.Controls.Add(Me.ButtonC9)
        Me.Panel28.Controls.Add(Me.SectionCButton12)
        Me.Panel28.Location = New System.Drawing.Point(8, 157)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(129, 256)
        Me.Panel28.TabIndex = 33
        '
        'ButtonC8
        '
        Me.ButtonC8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC8.ForeColor = System.Drawing.Color.Black
        Me.ButtonC8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC8.Location = New System.Drawing.Point(7, 59)
        Me.ButtonC8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC8.Name = "ButtonC8"
        Me.ButtonC8.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC8.TabIndex = 16
        Me.ButtonC8.Text = "全歯面"
        Me.ButtonC8.UseVisualStyleBackColor = False
        '
        'SectionCButton13
        '
        Me.SectionCButton13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SectionCButton13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.SectionCButton13.ForeColor = System.Drawing.Color.Black
        Me.SectionCButton13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SectionCButton13.Location = New System.Drawing.Point(7, 163)
        Me.SectionCButton13.Margin = New System.Windows.Forms.Padding(0)
        Me.SectionCButton13.Name = "SectionCButton13"
        Me.SectionCButton13.Size = New System.Drawing.Size(115, 21)
        Me.SectionCButton13.TabIndex = 44
        Me.SectionCButton13.Text = "触線"
        Me.SectionCButton13.UseVisualStyleBackColor = False
        '
        'ButtonC7
        '
        Me.ButtonC7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC7.ForeColor = System.Drawing.Color.Black
        Me.ButtonC7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC7.Location = New System.Drawing.Point(7, 38)
        Me.ButtonC7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC7.Name = "ButtonC7"
        Me.ButtonC7.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC7.TabIndex = 15
        Me.ButtonC7.Text = "複歯面"
        Me.ButtonC7.UseVisualStyleBackColor = False
        '
        'SectionCButton11
        '
        Me.SectionCButton11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SectionCButton11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.SectionCButton11.ForeColor = System.Drawing.Color.Black
        Me.SectionCButton11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SectionCButton11.Location = New System.Drawing.Point(7, 122)
        Me.SectionCButton11.Margin = New System.Windows.Forms.Padding(0)
        Me.SectionCButton11.Name = "SectionCButton11"
        Me.SectionCButton11.Size = New System.Drawing.Size(115, 21)
        Me.SectionCButton11.TabIndex = 43
        Me.SectionCButton11.Text = "インボリュート歯形"
        Me.SectionCButton11.UseVisualStyleBackColor = False
        '
        'ButtonC6
        '
        Me.ButtonC6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC6.ForeColor = System.Drawing.Color.Black
        Me.ButtonC6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC6.Location = New System.Drawing.Point(7, 17)
        Me.ButtonC6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC6.Name = "ButtonC6"
        Me.ButtonC6.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC6.TabIndex = 16
        Me.ButtonC6.Text = "単歯面"
        Me.ButtonC6.UseVisualStyleBackColor = False
        '
        'SectionCButton15
        '
        Me.SectionCButton15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SectionCButton15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.SectionCButton15.ForeColor = System.Drawing.Color.Black
        Me.SectionCButton15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SectionCButton15.Location = New System.Drawing.Point(6, 216)
        Me.SectionCButton15.Margin = New System.Windows.Forms.Padding(0)
        Me.SectionCButton15.Name = "SectionCButton15"
        Me.SectionCButton15.Size = New System.Drawing.Size(114, 31)
        Me.SectionCButton15.TabIndex = 15
        Me.SectionCButton15.Text = "左右のねじれと歯面    （ホイール）"
        Me.SectionCButton15.UseVisualStyleBackColor = False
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
        Me.Label20.Text = "詳細"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SectionCButton14
        '
        Me.SectionCButton14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SectionCButton14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.SectionCButton14.ForeColor = System.Drawing.Color.Black
        Me.SectionCButton14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SectionCButton14.Location = New System.Drawing.Point(7, 184)
        Me.SectionCButton14.Margin = New System.Windows.Forms.Padding(0)
        Me.SectionCButton14.Name = "SectionCButton14"
        Me.SectionCButton14.Size = New System.Drawing.Size(115, 31)
        Me.SectionCButton14.TabIndex = 16
        Me.SectionCButton14.Text = "左右のねじれと歯面    （ウォーム）"
        Me.SectionCButton14.UseVisualStyleBackColor = False
        '
        'SectionCButton10
        '
        Me.SectionCButton10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SectionCButton10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.SectionCButton10.ForeColor = System.Drawing.Color.Black
        Me.SectionCButton10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SectionCButton10.Location = New System.Drawing.Point(7, 101)
        Me.SectionCButton10.Margin = New System.Windows.Forms.Padding(0)
        Me.SectionCButton10.Name = "SectionCButton10"
        Me.SectionCButton10.Size = New System.Drawing.Size(115, 21)
        Me.SectionCButton10.TabIndex = 15
        Me.SectionCButton10.Text = "歯面母線"
        Me.SectionCButton10.UseVisualStyleBackColor = False
        '
        'ButtonC9
        '
        Me.ButtonC9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC9.ForeColor = System.Drawing.Color.Black
        Me.ButtonC9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC9.Location = New System.Drawing.Point(7, 80)
        Me.ButtonC9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC9.Name = "ButtonC9"
        Me.ButtonC9.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC9.TabIndex = 16
        Me.ButtonC9.Text = "歯面構成"
        Me.ButtonC9.UseVisualStyleBackColor = False
        '
        'SectionCButton12
        '
        Me.SectionCButton12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SectionCButton12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.SectionCButton12.ForeColor = System.Drawing.Color.Black
        Me.SectionCButton12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.SectionCButton12.Location = New System.Drawing.Point(7, 143)
        Me.SectionCButton12.Margin = New System.Windows.Forms.Padding(0)
        Me.SectionCButton12.Name = "SectionCButton12"
        Me.SectionCButton12.Size = New System.Drawing.Size(115, 20)
        Me.SectionCButton12.TabIndex = 31
        Me.SectionCButton12.Text = "つる巻き線"
        Me.SectionCButton12.UseVisualStyleBackColor = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.ButtonC4)
        Me.Panel30.Controls.Add(Me.Label22)
        Me.Panel30.Controls.Add(Me.ButtonC3)
        Me.Panel30.Location = New System.Drawing.Point(8, 84)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(129, 73)
        Me.Panel30.TabIndex = 31
        '
        'ButtonC4
        '
        Me.ButtonC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC4.ForeColor = System.Drawing.Color.White
        Me.ButtonC4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC4.Location = New System.Drawing.Point(8, 43)
        Me.ButtonC4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC4.Name = "ButtonC4"
        Me.ButtonC4.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC4.TabIndex = 31
        Me.ButtonC4.Text = "歯面表示方法"
        Me.ButtonC4.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(4, 3)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 19)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "解析"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC3
        '
        Me.ButtonC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC3.ForeColor = System.Drawing.Color.White
        Me.ButtonC3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC3.Location = New System.Drawing.Point(8, 22)
        Me.ButtonC3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC3.Name = "ButtonC3"
        Me.ButtonC3.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC3.TabIndex = 15
        Me.ButtonC3.Text = "歯面数"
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
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel31.Controls.Add(Me.Label23)
        Me.Panel31.Controls.Add(Me.ButtonC2)
        Me.Panel31.Location = New System.Drawing.Point(8, 33)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(129, 51)
        Me.Panel31.TabIndex = 30
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(4, 2)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 17)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "設定"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC2
        '
        Me.ButtonC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC2.ForeColor = System.Drawing.Color.White
        Me.ButtonC2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC2.Location = New System.Drawing.Point(7, 19)
        Me.ButtonC2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonC2.Name = "ButtonC2"
        Me.ButtonC2.Size = New System.Drawing.Size(115, 21)
        Me.ButtonC2.TabIndex = 16
        Me.ButtonC2.Text = "詳細設定"
        Me.ButtonC2.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Navy
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Controls.Add(Me.ButtonCH)
        Me.Panel18.Controls.Add(Me.Label7)
        Me.Panel18.Location = New System.Drawing.Point(3, 3)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(999, 47)
        Me.Panel18.TabIndex = 57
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
        Me.Label7.Text = "歯面"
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
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "会線"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel20)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1015, 648)
        Me.Panel1.TabIndex = 59
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Panel27)
        Me.Panel20.Controls.Add(Me.Panel29)
        Me.Panel20.Controls.Add(Me.Panel32)
        Me.Panel20.Controls.Add(Me.Panel33)
        Me.Panel20.Controls.Add(Me.ButtonD1)
        Me.Panel20.Controls.Add(Me.Panel34)
        Me.Panel20.Location = New System.Drawing.Point(3, 55)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(147, 554)
        Me.Panel20.TabIndex = 62
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel27.Controls.Add(Me.ButtonD14)
        Me.Panel27.Controls.Add(Me.Label12)
        Me.Panel27.Controls.Add(Me.ButtonD13)
        Me.Panel27.Controls.Add(Me.ButtonD12)
        Me.Panel27.Controls.Add(Me.ButtonD15)
        Me.Panel27.Location = New System.Drawing.Point(8, 372)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(129, 112)
        Me.Panel27.TabIndex = 36
        '
        'ButtonD14
        '
        Me.ButtonD14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD14.ForeColor = System.Drawing.Color.Black
        Me.ButtonD14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD14.Location = New System.Drawing.Point(7, 61)
        Me.ButtonD14.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD14.Name = "ButtonD14"
        Me.ButtonD14.Size = New System.Drawing.Size(115, 22)
        Me.ButtonD14.TabIndex = 43
        Me.ButtonD14.Text = "会線と歯面"
        Me.ButtonD14.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(4, 2)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 17)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "応用"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD13
        '
        Me.ButtonD13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD13.ForeColor = System.Drawing.Color.Black
        Me.ButtonD13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD13.Location = New System.Drawing.Point(7, 40)
        Me.ButtonD13.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD13.Name = "ButtonD13"
        Me.ButtonD13.Size = New System.Drawing.Size(115, 21)
        Me.ButtonD13.TabIndex = 15
        Me.ButtonD13.Text = "会線と基準"
        Me.ButtonD13.UseVisualStyleBackColor = False
        '
        'ButtonD12
        '
        Me.ButtonD12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD12.ForeColor = System.Drawing.Color.Black
        Me.ButtonD12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD12.Location = New System.Drawing.Point(7, 19)
        Me.ButtonD12.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD12.Name = "ButtonD12"
        Me.ButtonD12.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD12.TabIndex = 16
        Me.ButtonD12.Text = "かみあい率"
        Me.ButtonD12.UseVisualStyleBackColor = False
        '
        'ButtonD15
        '
        Me.ButtonD15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD15.ForeColor = System.Drawing.Color.Black
        Me.ButtonD15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD15.Location = New System.Drawing.Point(7, 82)
        Me.ButtonD15.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD15.Name = "ButtonD15"
        Me.ButtonD15.Size = New System.Drawing.Size(115, 21)
        Me.ButtonD15.TabIndex = 31
        Me.ButtonD15.Text = "会線と歯面２"
        Me.ButtonD15.UseVisualStyleBackColor = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.Label19)
        Me.Panel29.Controls.Add(Me.ButtonD11)
        Me.Panel29.Location = New System.Drawing.Point(8, 322)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(129, 51)
        Me.Panel29.TabIndex = 35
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
        Me.Label19.Text = "転位歯形の場合"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD11
        '
        Me.ButtonD11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD11.ForeColor = System.Drawing.Color.Black
        Me.ButtonD11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD11.Location = New System.Drawing.Point(7, 19)
        Me.ButtonD11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD11.Name = "ButtonD11"
        Me.ButtonD11.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD11.TabIndex = 16
        Me.ButtonD11.Text = "転位歯形の場合"
        Me.ButtonD11.UseVisualStyleBackColor = False
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Controls.Add(Me.ButtonD8)
        Me.Panel32.Controls.Add(Me.ButtonD9)
        Me.Panel32.Controls.Add(Me.Label21)
        Me.Panel32.Controls.Add(Me.ButtonD7)
        Me.Panel32.Controls.Add(Me.ButtonD6)
        Me.Panel32.Controls.Add(Me.ButtonD10)
        Me.Panel32.Location = New System.Drawing.Point(8, 174)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(129, 149)
        Me.Panel32.TabIndex = 33
        '
        'ButtonD8
        '
        Me.ButtonD8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD8.ForeColor = System.Drawing.Color.Black
        Me.ButtonD8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD8.Location = New System.Drawing.Point(7, 60)
        Me.ButtonD8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD8.Name = "ButtonD8"
        Me.ButtonD8.Size = New System.Drawing.Size(115, 21)
        Me.ButtonD8.TabIndex = 44
        Me.ButtonD8.Text = "接触線軌跡面(詳細)"
        Me.ButtonD8.UseVisualStyleBackColor = False
        '
        'ButtonD9
        '
        Me.ButtonD9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD9.ForeColor = System.Drawing.Color.Black
        Me.ButtonD9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD9.Location = New System.Drawing.Point(7, 81)
        Me.ButtonD9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD9.Name = "ButtonD9"
        Me.ButtonD9.Size = New System.Drawing.Size(115, 31)
        Me.ButtonD9.TabIndex = 43
        Me.ButtonD9.Text = "  ねじれ方向と会線    　（ウォーム主体）"
        Me.ButtonD9.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(4, 2)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 17)
        Me.Label21.TabIndex = 42
        Me.Label21.Text = "詳細"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD7
        '
        Me.ButtonD7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD7.ForeColor = System.Drawing.Color.Black
        Me.ButtonD7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD7.Location = New System.Drawing.Point(7, 39)
        Me.ButtonD7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD7.Name = "ButtonD7"
        Me.ButtonD7.Size = New System.Drawing.Size(115, 21)
        Me.ButtonD7.TabIndex = 15
        Me.ButtonD7.Text = "かみあい原理"
        Me.ButtonD7.UseVisualStyleBackColor = False
        '
        'ButtonD6
        '
        Me.ButtonD6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD6.ForeColor = System.Drawing.Color.Black
        Me.ButtonD6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD6.Location = New System.Drawing.Point(7, 18)
        Me.ButtonD6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD6.Name = "ButtonD6"
        Me.ButtonD6.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD6.TabIndex = 16
        Me.ButtonD6.Text = "基準ラック"
        Me.ButtonD6.UseVisualStyleBackColor = False
        '
        'ButtonD10
        '
        Me.ButtonD10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD10.ForeColor = System.Drawing.Color.Black
        Me.ButtonD10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD10.Location = New System.Drawing.Point(7, 113)
        Me.ButtonD10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD10.Name = "ButtonD10"
        Me.ButtonD10.Size = New System.Drawing.Size(115, 33)
        Me.ButtonD10.TabIndex = 31
        Me.ButtonD10.Text = "   ねじれ方向と会線　        （ホイール主体）    "
        Me.ButtonD10.UseVisualStyleBackColor = False
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel33.Controls.Add(Me.Label24)
        Me.Panel33.Controls.Add(Me.ButtonD5)
        Me.Panel33.Controls.Add(Me.ButtonD4)
        Me.Panel33.Controls.Add(Me.ButtonD3)
        Me.Panel33.Location = New System.Drawing.Point(8, 84)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(129, 89)
        Me.Panel33.TabIndex = 31
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(4, 2)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 17)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "解析"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD5
        '
        Me.ButtonD5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD5.ForeColor = System.Drawing.Color.White
        Me.ButtonD5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD5.Location = New System.Drawing.Point(7, 60)
        Me.ButtonD5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD5.Name = "ButtonD5"
        Me.ButtonD5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD5.TabIndex = 16
        Me.ButtonD5.Text = "接触線軌跡面"
        Me.ButtonD5.UseVisualStyleBackColor = False
        '
        'ButtonD4
        '
        Me.ButtonD4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD4.ForeColor = System.Drawing.Color.White
        Me.ButtonD4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD4.Location = New System.Drawing.Point(7, 39)
        Me.ButtonD4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonD4.Name = "ButtonD4"
        Me.ButtonD4.Size = New System.Drawing.Size(115, 21)
        Me.ButtonD4.TabIndex = 15
        Me.ButtonD4.Text = "接触線"
        Me.ButtonD4.UseVisualStyleBackColor = False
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
        Me.ButtonD3.Text = "会線"
        Me.ButtonD3.UseVisualStyleBackColor = False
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
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.Label25)
        Me.Panel34.Controls.Add(Me.ButtonD2)
        Me.Panel34.Location = New System.Drawing.Point(8, 33)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(129, 52)
        Me.Panel34.TabIndex = 30
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(4, 2)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 17)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "設定"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Navy
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.ButtonDH)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Location = New System.Drawing.Point(3, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(999, 47)
        Me.Panel8.TabIndex = 57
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
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Navy
        Me.Label3.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(4, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(276, 43)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "会線"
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
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(422, 557)
        Me.TextBox1.TabIndex = 54
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel14)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "触線"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Controls.Add(Me.Panel35)
        Me.Panel14.Controls.Add(Me.Panel19)
        Me.Panel14.Controls.Add(Me.PictureBox5)
        Me.Panel14.Controls.Add(Me.TextBox4)
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1015, 648)
        Me.Panel14.TabIndex = 59
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel35.Controls.Add(Me.Panel36)
        Me.Panel35.Controls.Add(Me.Panel37)
        Me.Panel35.Controls.Add(Me.Panel38)
        Me.Panel35.Controls.Add(Me.Panel39)
        Me.Panel35.Controls.Add(Me.ButtonE1)
        Me.Panel35.Controls.Add(Me.Panel40)
        Me.Panel35.Location = New System.Drawing.Point(5, 55)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(147, 554)
        Me.Panel35.TabIndex = 63
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel36.Controls.Add(Me.Label26)
        Me.Panel36.Controls.Add(Me.ButtonE10)
        Me.Panel36.Location = New System.Drawing.Point(8, 308)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(129, 51)
        Me.Panel36.TabIndex = 36
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label26.Location = New System.Drawing.Point(4, 2)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 17)
        Me.Label26.TabIndex = 42
        Me.Label26.Text = "応用"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE10
        '
        Me.ButtonE10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE10.ForeColor = System.Drawing.Color.Black
        Me.ButtonE10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE10.Location = New System.Drawing.Point(7, 19)
        Me.ButtonE10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE10.Name = "ButtonE10"
        Me.ButtonE10.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE10.TabIndex = 16
        Me.ButtonE10.Text = "触線と歯面"
        Me.ButtonE10.UseVisualStyleBackColor = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.Label27)
        Me.Panel37.Controls.Add(Me.ButtonE9)
        Me.Panel37.Location = New System.Drawing.Point(8, 257)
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
        'ButtonE9
        '
        Me.ButtonE9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE9.ForeColor = System.Drawing.Color.Black
        Me.ButtonE9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE9.Location = New System.Drawing.Point(7, 19)
        Me.ButtonE9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE9.Name = "ButtonE9"
        Me.ButtonE9.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE9.TabIndex = 16
        Me.ButtonE9.Text = "転位歯形の場合"
        Me.ButtonE9.UseVisualStyleBackColor = False
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel38.Controls.Add(Me.ButtonE7)
        Me.Panel38.Controls.Add(Me.Label28)
        Me.Panel38.Controls.Add(Me.ButtonE6)
        Me.Panel38.Controls.Add(Me.ButtonE5)
        Me.Panel38.Controls.Add(Me.ButtonE8)
        Me.Panel38.Location = New System.Drawing.Point(8, 152)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(129, 106)
        Me.Panel38.TabIndex = 33
        '
        'ButtonE7
        '
        Me.ButtonE7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE7.ForeColor = System.Drawing.Color.Black
        Me.ButtonE7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE7.Location = New System.Drawing.Point(7, 60)
        Me.ButtonE7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE7.Name = "ButtonE7"
        Me.ButtonE7.Size = New System.Drawing.Size(115, 22)
        Me.ButtonE7.TabIndex = 43
        Me.ButtonE7.Text = "右ねじれと触線"
        Me.ButtonE7.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(4, 2)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 17)
        Me.Label28.TabIndex = 42
        Me.Label28.Text = "詳細"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE6
        '
        Me.ButtonE6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE6.ForeColor = System.Drawing.Color.Black
        Me.ButtonE6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE6.Location = New System.Drawing.Point(7, 39)
        Me.ButtonE6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE6.Name = "ButtonE6"
        Me.ButtonE6.Size = New System.Drawing.Size(115, 21)
        Me.ButtonE6.TabIndex = 15
        Me.ButtonE6.Text = "触線軌跡面(詳細)"
        Me.ButtonE6.UseVisualStyleBackColor = False
        '
        'ButtonE5
        '
        Me.ButtonE5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE5.ForeColor = System.Drawing.Color.Black
        Me.ButtonE5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE5.Location = New System.Drawing.Point(7, 19)
        Me.ButtonE5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE5.Name = "ButtonE5"
        Me.ButtonE5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE5.TabIndex = 16
        Me.ButtonE5.Text = "触線(詳細)"
        Me.ButtonE5.UseVisualStyleBackColor = False
        '
        'ButtonE8
        '
        Me.ButtonE8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE8.ForeColor = System.Drawing.Color.Black
        Me.ButtonE8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE8.Location = New System.Drawing.Point(7, 82)
        Me.ButtonE8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE8.Name = "ButtonE8"
        Me.ButtonE8.Size = New System.Drawing.Size(115, 20)
        Me.ButtonE8.TabIndex = 31
        Me.ButtonE8.Text = "左ねじれと触線"
        Me.ButtonE8.UseVisualStyleBackColor = False
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel39.Controls.Add(Me.Label29)
        Me.Panel39.Controls.Add(Me.ButtonE4)
        Me.Panel39.Controls.Add(Me.ButtonE3)
        Me.Panel39.Location = New System.Drawing.Point(8, 84)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(129, 68)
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
        'ButtonE4
        '
        Me.ButtonE4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE4.ForeColor = System.Drawing.Color.White
        Me.ButtonE4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE4.Location = New System.Drawing.Point(7, 39)
        Me.ButtonE4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE4.Name = "ButtonE4"
        Me.ButtonE4.Size = New System.Drawing.Size(115, 21)
        Me.ButtonE4.TabIndex = 15
        Me.ButtonE4.Text = "触線軌跡面"
        Me.ButtonE4.UseVisualStyleBackColor = False
        '
        'ButtonE3
        '
        Me.ButtonE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE3.ForeColor = System.Drawing.Color.White
        Me.ButtonE3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE3.Location = New System.Drawing.Point(7, 19)
        Me.ButtonE3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE3.Name = "ButtonE3"
        Me.ButtonE3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE3.TabIndex = 16
        Me.ButtonE3.Text = "触線"
        Me.ButtonE3.UseVisualStyleBackColor = False
        '
        'ButtonE1
        '
        Me.ButtonE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonE1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonE1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonE1.Name = "ButtonE1"
        Me.ButtonE1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonE1.TabIndex = 26
        Me.ButtonE1.Text = "概要"
        Me.ButtonE1.UseVisualStyleBackColor = False
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.Label30)
        Me.Panel40.Controls.Add(Me.ButtonE2)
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
        'ButtonE2
        '
        Me.ButtonE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE2.ForeColor = System.Drawing.Color.White
        Me.ButtonE2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE2.Location = New System.Drawing.Point(7, 22)
        Me.ButtonE2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonE2.Name = "ButtonE2"
        Me.ButtonE2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE2.TabIndex = 16
        Me.ButtonE2.Text = "詳細設定"
        Me.ButtonE2.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Navy
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel19.Controls.Add(Me.ButtonEH)
        Me.Panel19.Controls.Add(Me.Label8)
        Me.Panel19.Location = New System.Drawing.Point(3, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(999, 47)
        Me.Panel19.TabIndex = 57
        '
        'ButtonEH
        '
        Me.ButtonEH.BackColor = System.Drawing.Color.Navy
        Me.ButtonEH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonEH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonEH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonEH.Name = "ButtonEH"
        Me.ButtonEH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonEH.TabIndex = 16
        Me.ButtonEH.Text = "Back　ホームへ"
        Me.ButtonEH.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Navy
        Me.Label8.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Yellow
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(4, 2)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(276, 43)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "触線"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox5.TabIndex = 55
        Me.PictureBox5.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.AllowDrop = True
        Me.TextBox4.Location = New System.Drawing.Point(156, 55)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox4.Size = New System.Drawing.Size(422, 557)
        Me.TextBox4.TabIndex = 54
        '
        'HomeManualForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1023, 646)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "HomeManualForm"
        Me.Text = "解析Ⅰ取説"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        CType(Me.PictureBox4b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel51.ResumeLayout(False)
        Me.Panel51.PerformLayout()
        Me.Panel53.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel57.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel49.PerformLayout()
        Me.Panel58.ResumeLayout(False)
        Me.Panel56.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        CType(Me.PictureBox5b, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
