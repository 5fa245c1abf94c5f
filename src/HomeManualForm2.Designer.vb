Partial Class HomeManualForm2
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
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ButtonA13 = New System.Windows.Forms.Button()
        Me.ButtonA12 = New System.Windows.Forms.Button()
        Me.ButtonA11 = New System.Windows.Forms.Button()
        Me.ButtonA9 = New System.Windows.Forms.Button()
        Me.ButtonA10 = New System.Windows.Forms.Button()
        Me.ButtonA8 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonA7 = New System.Windows.Forms.Button()
        Me.ButtonA6 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ButtonA2 = New System.Windows.Forms.Button()
        Me.ButtonA1 = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ButtonA3 = New System.Windows.Forms.Button()
        Me.ButtonA4 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.ButtonAH2 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.ButtonA21 = New System.Windows.Forms.Button()
        Me.ButtonA20 = New System.Windows.Forms.Button()
        Me.ButtonA19 = New System.Windows.Forms.Button()
        Me.ButtonA17 = New System.Windows.Forms.Button()
        Me.ButtonA18 = New System.Windows.Forms.Button()
        Me.ButtonA16 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ButtonA15 = New System.Windows.Forms.Button()
        Me.ButtonA14 = New System.Windows.Forms.Button()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ButtonA22 = New System.Windows.Forms.Button()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonB5 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ButtonB2 = New System.Windows.Forms.Button()
        Me.ButtonB1 = New System.Windows.Forms.Button()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.ButtonBH = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ButtonB3 = New System.Windows.Forms.Button()
        Me.ButtonB4 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.ButtonCH = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.ButtonDH = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.ButtonEH = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.ButtonFH = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel19.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel44.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel38.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.Panel23.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel24.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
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
        Me.TabPage1.Text = "データ出力"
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
        Me.Label1.Text = "データ出力"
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
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.ButtonA1)
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Location = New System.Drawing.Point(3, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(147, 554)
        Me.Panel2.TabIndex = 66
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.ButtonA13)
        Me.Panel4.Controls.Add(Me.ButtonA12)
        Me.Panel4.Controls.Add(Me.ButtonA11)
        Me.Panel4.Controls.Add(Me.ButtonA9)
        Me.Panel4.Controls.Add(Me.ButtonA10)
        Me.Panel4.Controls.Add(Me.ButtonA8)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.ButtonA7)
        Me.Panel4.Controls.Add(Me.ButtonA6)
        Me.Panel4.Location = New System.Drawing.Point(8, 175)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(129, 200)
        Me.Panel4.TabIndex = 37
        '
        'ButtonA13
        '
        Me.ButtonA13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA13.ForeColor = System.Drawing.Color.Black
        Me.ButtonA13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA13.Location = New System.Drawing.Point(6, 167)
        Me.ButtonA13.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA13.Name = "ButtonA13"
        Me.ButtonA13.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA13.TabIndex = 48
        Me.ButtonA13.Text = "つるまき線群(2)"
        Me.ButtonA13.UseVisualStyleBackColor = False
        '
        'ButtonA12
        '
        Me.ButtonA12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA12.ForeColor = System.Drawing.Color.Black
        Me.ButtonA12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA12.Location = New System.Drawing.Point(6, 146)
        Me.ButtonA12.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA12.Name = "ButtonA12"
        Me.ButtonA12.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA12.TabIndex = 47
        Me.ButtonA12.Text = "つるまき線群"
        Me.ButtonA12.UseVisualStyleBackColor = False
        '
        'ButtonA11
        '
        Me.ButtonA11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA11.ForeColor = System.Drawing.Color.Black
        Me.ButtonA11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA11.Location = New System.Drawing.Point(6, 125)
        Me.ButtonA11.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA11.Name = "ButtonA11"
        Me.ButtonA11.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA11.TabIndex = 46
        Me.ButtonA11.Text = "同上歯形群(2)"
        Me.ButtonA11.UseVisualStyleBackColor = False
        '
        'ButtonA9
        '
        Me.ButtonA9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA9.ForeColor = System.Drawing.Color.Black
        Me.ButtonA9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA9.Location = New System.Drawing.Point(6, 83)
        Me.ButtonA9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA9.Name = "ButtonA9"
        Me.ButtonA9.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA9.TabIndex = 44
        Me.ButtonA9.Text = "歯面母線群(2)"
        Me.ButtonA9.UseVisualStyleBackColor = False
        '
        'ButtonA10
        '
        Me.ButtonA10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA10.ForeColor = System.Drawing.Color.Black
        Me.ButtonA10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA10.Location = New System.Drawing.Point(6, 104)
        Me.ButtonA10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA10.Name = "ButtonA10"
        Me.ButtonA10.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA10.TabIndex = 45
        Me.ButtonA10.Text = "インボリュート歯形群"
        Me.ButtonA10.UseVisualStyleBackColor = False
        '
        'ButtonA8
        '
        Me.ButtonA8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA8.ForeColor = System.Drawing.Color.Black
        Me.ButtonA8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA8.Location = New System.Drawing.Point(6, 62)
        Me.ButtonA8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA8.Name = "ButtonA8"
        Me.ButtonA8.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA8.TabIndex = 43
        Me.ButtonA8.Text = "歯面母線群"
        Me.ButtonA8.UseVisualStyleBackColor = False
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
        Me.Label2.Text = "歯面１データ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA7
        '
        Me.ButtonA7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA7.ForeColor = System.Drawing.Color.Black
        Me.ButtonA7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA7.Location = New System.Drawing.Point(6, 40)
        Me.ButtonA7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA7.Name = "ButtonA7"
        Me.ButtonA7.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA7.TabIndex = 15
        Me.ButtonA7.Text = "外形(2)"
        Me.ButtonA7.UseVisualStyleBackColor = False
        '
        'ButtonA6
        '
        Me.ButtonA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA6.ForeColor = System.Drawing.Color.Black
        Me.ButtonA6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA6.Location = New System.Drawing.Point(6, 19)
        Me.ButtonA6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA6.Name = "ButtonA6"
        Me.ButtonA6.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA6.TabIndex = 16
        Me.ButtonA6.Text = "外形"
        Me.ButtonA6.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Button8)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.ButtonA2)
        Me.Panel7.Location = New System.Drawing.Point(8, 35)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(129, 68)
        Me.Panel7.TabIndex = 31
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(6, 41)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(116, 21)
        Me.Button8.TabIndex = 44
        Me.Button8.Text = "出力"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(4, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 17)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "操作手順"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA2
        '
        Me.ButtonA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA2.ForeColor = System.Drawing.Color.White
        Me.ButtonA2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA2.Location = New System.Drawing.Point(6, 20)
        Me.ButtonA2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA2.Name = "ButtonA2"
        Me.ButtonA2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA2.TabIndex = 16
        Me.ButtonA2.Text = "設定"
        Me.ButtonA2.UseVisualStyleBackColor = False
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
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Label13)
        Me.Panel9.Controls.Add(Me.ButtonA3)
        Me.Panel9.Controls.Add(Me.ButtonA4)
        Me.Panel9.Location = New System.Drawing.Point(8, 103)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(129, 72)
        Me.Panel9.TabIndex = 30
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
        Me.Label13.Text = "出力"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA3
        '
        Me.ButtonA3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA3.ForeColor = System.Drawing.Color.White
        Me.ButtonA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA3.Location = New System.Drawing.Point(6, 22)
        Me.ButtonA3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA3.Name = "ButtonA3"
        Me.ButtonA3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA3.TabIndex = 16
        Me.ButtonA3.Text = "データ出力"
        Me.ButtonA3.UseVisualStyleBackColor = False
        '
        'ButtonA4
        '
        Me.ButtonA4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA4.ForeColor = System.Drawing.Color.White
        Me.ButtonA4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA4.Location = New System.Drawing.Point(6, 43)
        Me.ButtonA4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA4.Name = "ButtonA4"
        Me.ButtonA4.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA4.TabIndex = 43
        Me.ButtonA4.Text = "（出力データ）"
        Me.ButtonA4.UseVisualStyleBackColor = False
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
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel25)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "データ出力②"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel25.Controls.Add(Me.Panel32)
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Controls.Add(Me.PictureBox7)
        Me.Panel25.Controls.Add(Me.TextBox6)
        Me.Panel25.Location = New System.Drawing.Point(3, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(1015, 648)
        Me.Panel25.TabIndex = 59
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Navy
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Controls.Add(Me.ButtonAH2)
        Me.Panel32.Controls.Add(Me.Label22)
        Me.Panel32.Location = New System.Drawing.Point(3, 3)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(999, 47)
        Me.Panel32.TabIndex = 67
        '
        'ButtonAH2
        '
        Me.ButtonAH2.BackColor = System.Drawing.Color.Navy
        Me.ButtonAH2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAH2.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonAH2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonAH2.Location = New System.Drawing.Point(889, 4)
        Me.ButtonAH2.Name = "ButtonAH2"
        Me.ButtonAH2.Size = New System.Drawing.Size(100, 27)
        Me.ButtonAH2.TabIndex = 16
        Me.ButtonAH2.Text = "Back　ホームへ"
        Me.ButtonAH2.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Navy
        Me.Label22.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Yellow
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(4, 2)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(276, 43)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "データ出力②"
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Controls.Add(Me.Panel28)
        Me.Panel26.Controls.Add(Me.Panel29)
        Me.Panel26.Location = New System.Drawing.Point(3, 55)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(147, 554)
        Me.Panel26.TabIndex = 66
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel28.Controls.Add(Me.ButtonA21)
        Me.Panel28.Controls.Add(Me.ButtonA20)
        Me.Panel28.Controls.Add(Me.ButtonA19)
        Me.Panel28.Controls.Add(Me.ButtonA17)
        Me.Panel28.Controls.Add(Me.ButtonA18)
        Me.Panel28.Controls.Add(Me.ButtonA16)
        Me.Panel28.Controls.Add(Me.Label18)
        Me.Panel28.Controls.Add(Me.ButtonA15)
        Me.Panel28.Controls.Add(Me.ButtonA14)
        Me.Panel28.Location = New System.Drawing.Point(8, 13)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(129, 200)
        Me.Panel28.TabIndex = 37
        '
        'ButtonA21
        '
        Me.ButtonA21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA21.ForeColor = System.Drawing.Color.Black
        Me.ButtonA21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA21.Location = New System.Drawing.Point(6, 167)
        Me.ButtonA21.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA21.Name = "ButtonA21"
        Me.ButtonA21.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA21.TabIndex = 48
        Me.ButtonA21.Text = "つるまき線群(2)"
        Me.ButtonA21.UseVisualStyleBackColor = False
        '
        'ButtonA20
        '
        Me.ButtonA20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA20.ForeColor = System.Drawing.Color.Black
        Me.ButtonA20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA20.Location = New System.Drawing.Point(6, 146)
        Me.ButtonA20.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA20.Name = "ButtonA20"
        Me.ButtonA20.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA20.TabIndex = 47
        Me.ButtonA20.Text = "つるまき線群"
        Me.ButtonA20.UseVisualStyleBackColor = False
        '
        'ButtonA19
        '
        Me.ButtonA19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA19.ForeColor = System.Drawing.Color.Black
        Me.ButtonA19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA19.Location = New System.Drawing.Point(6, 125)
        Me.ButtonA19.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA19.Name = "ButtonA19"
        Me.ButtonA19.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA19.TabIndex = 46
        Me.ButtonA19.Text = "同上歯形群(2)"
        Me.ButtonA19.UseVisualStyleBackColor = False
        '
        'ButtonA17
        '
        Me.ButtonA17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA17.ForeColor = System.Drawing.Color.Black
        Me.ButtonA17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA17.Location = New System.Drawing.Point(6, 83)
        Me.ButtonA17.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA17.Name = "ButtonA17"
        Me.ButtonA17.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA17.TabIndex = 44
        Me.ButtonA17.Text = "歯面母線群(2)"
        Me.ButtonA17.UseVisualStyleBackColor = False
        '
        'ButtonA18
        '
        Me.ButtonA18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA18.ForeColor = System.Drawing.Color.Black
        Me.ButtonA18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA18.Location = New System.Drawing.Point(6, 104)
        Me.ButtonA18.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA18.Name = "ButtonA18"
        Me.ButtonA18.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA18.TabIndex = 45
        Me.ButtonA18.Text = "インボリュート歯形群"
        Me.ButtonA18.UseVisualStyleBackColor = False
        '
        'ButtonA16
        '
        Me.ButtonA16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA16.ForeColor = System.Drawing.Color.Black
        Me.ButtonA16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA16.Location = New System.Drawing.Point(6, 62)
        Me.ButtonA16.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA16.Name = "ButtonA16"
        Me.ButtonA16.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA16.TabIndex = 43
        Me.ButtonA16.Text = "歯面母線群"
        Me.ButtonA16.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(4, 2)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 17)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "歯面２データ"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA15
        '
        Me.ButtonA15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA15.ForeColor = System.Drawing.Color.Black
        Me.ButtonA15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA15.Location = New System.Drawing.Point(6, 41)
        Me.ButtonA15.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA15.Name = "ButtonA15"
        Me.ButtonA15.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA15.TabIndex = 15
        Me.ButtonA15.Text = "外形(2)"
        Me.ButtonA15.UseVisualStyleBackColor = False
        '
        'ButtonA14
        '
        Me.ButtonA14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA14.ForeColor = System.Drawing.Color.Black
        Me.ButtonA14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA14.Location = New System.Drawing.Point(6, 22)
        Me.ButtonA14.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA14.Name = "ButtonA14"
        Me.ButtonA14.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA14.TabIndex = 16
        Me.ButtonA14.Text = "外形"
        Me.ButtonA14.UseVisualStyleBackColor = False
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.Label19)
        Me.Panel29.Controls.Add(Me.ButtonA22)
        Me.Panel29.Location = New System.Drawing.Point(8, 213)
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
        'ButtonA22
        '
        Me.ButtonA22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA22.ForeColor = System.Drawing.Color.Black
        Me.ButtonA22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA22.Location = New System.Drawing.Point(6, 22)
        Me.ButtonA22.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA22.Name = "ButtonA22"
        Me.ButtonA22.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA22.TabIndex = 16
        Me.ButtonA22.Text = "転位歯形の場合"
        Me.ButtonA22.UseVisualStyleBackColor = False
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
        'TextBox6
        '
        Me.TextBox6.AllowDrop = True
        Me.TextBox6.Location = New System.Drawing.Point(156, 55)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox6.Size = New System.Drawing.Size(422, 557)
        Me.TextBox6.TabIndex = 54
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "データ入力"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel15)
        Me.Panel1.Controls.Add(Me.Panel6)
        Me.Panel1.Controls.Add(Me.Panel20)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Panel19)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1015, 648)
        Me.Panel1.TabIndex = 59
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Gray
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.Label12)
        Me.Panel15.Controls.Add(Me.ButtonB5)
        Me.Panel15.Enabled = False
        Me.Panel15.Location = New System.Drawing.Point(173, 221)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(129, 51)
        Me.Panel15.TabIndex = 35
        Me.Panel15.Visible = False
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
        Me.Label12.Text = "転位歯形の場合"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB5
        '
        Me.ButtonB5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB5.ForeColor = System.Drawing.Color.Black
        Me.ButtonB5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB5.Location = New System.Drawing.Point(6, 19)
        Me.ButtonB5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB5.Name = "ButtonB5"
        Me.ButtonB5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB5.TabIndex = 16
        Me.ButtonB5.Text = "転位歯形の場合"
        Me.ButtonB5.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Panel16)
        Me.Panel6.Controls.Add(Me.ButtonB1)
        Me.Panel6.Location = New System.Drawing.Point(3, 55)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(147, 554)
        Me.Panel6.TabIndex = 67
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel16.Controls.Add(Me.Button11)
        Me.Panel16.Controls.Add(Me.Label15)
        Me.Panel16.Controls.Add(Me.ButtonB2)
        Me.Panel16.Location = New System.Drawing.Point(8, 35)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(129, 78)
        Me.Panel16.TabIndex = 31
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(6, 41)
        Me.Button11.Margin = New System.Windows.Forms.Padding(0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(116, 21)
        Me.Button11.TabIndex = 45
        Me.Button11.Text = "入力"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(4, 0)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 17)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "操作手順"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB2
        '
        Me.ButtonB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB2.ForeColor = System.Drawing.Color.White
        Me.ButtonB2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB2.Location = New System.Drawing.Point(6, 20)
        Me.ButtonB2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB2.Name = "ButtonB2"
        Me.ButtonB2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB2.TabIndex = 16
        Me.ButtonB2.Text = "設定"
        Me.ButtonB2.UseVisualStyleBackColor = False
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
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Navy
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.ButtonBH)
        Me.Panel20.Controls.Add(Me.Label7)
        Me.Panel20.Location = New System.Drawing.Point(3, 4)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(999, 47)
        Me.Panel20.TabIndex = 57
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
        Me.Label7.Text = "データ入力"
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
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Gray
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel19.Controls.Add(Me.Label16)
        Me.Panel19.Controls.Add(Me.ButtonB3)
        Me.Panel19.Controls.Add(Me.ButtonB4)
        Me.Panel19.Enabled = False
        Me.Panel19.Location = New System.Drawing.Point(173, 149)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(129, 72)
        Me.Panel19.TabIndex = 30
        Me.Panel19.Visible = False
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
        Me.Label16.Text = "解析"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB3
        '
        Me.ButtonB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB3.ForeColor = System.Drawing.Color.Black
        Me.ButtonB3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB3.Location = New System.Drawing.Point(6, 19)
        Me.ButtonB3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB3.Name = "ButtonB3"
        Me.ButtonB3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB3.TabIndex = 16
        Me.ButtonB3.Text = "データ出力"
        Me.ButtonB3.UseVisualStyleBackColor = False
        '
        'ButtonB4
        '
        Me.ButtonB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB4.ForeColor = System.Drawing.Color.Black
        Me.ButtonB4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB4.Location = New System.Drawing.Point(6, 40)
        Me.ButtonB4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB4.Name = "ButtonB4"
        Me.ButtonB4.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB4.TabIndex = 43
        Me.ButtonB4.Text = "（出力データ）"
        Me.ButtonB4.UseVisualStyleBackColor = False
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
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel10)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "ＤＸＦ変換"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Panel42)
        Me.Panel10.Controls.Add(Me.Panel44)
        Me.Panel10.Controls.Add(Me.PictureBox8)
        Me.Panel10.Controls.Add(Me.TextBox7)
        Me.Panel10.Location = New System.Drawing.Point(3, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1015, 648)
        Me.Panel10.TabIndex = 61
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel42.Controls.Add(Me.Panel43)
        Me.Panel42.Controls.Add(Me.Button31)
        Me.Panel42.Location = New System.Drawing.Point(3, 55)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(147, 554)
        Me.Panel42.TabIndex = 67
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel43.Controls.Add(Me.Button29)
        Me.Panel43.Controls.Add(Me.Label5)
        Me.Panel43.Controls.Add(Me.Button30)
        Me.Panel43.Location = New System.Drawing.Point(8, 35)
        Me.Panel43.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(129, 73)
        Me.Panel43.TabIndex = 31
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button29.ForeColor = System.Drawing.Color.White
        Me.Button29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button29.Location = New System.Drawing.Point(6, 41)
        Me.Button29.Margin = New System.Windows.Forms.Padding(0)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(116, 21)
        Me.Button29.TabIndex = 44
        Me.Button29.Text = "入力"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(4, 3)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 17)
        Me.Label5.TabIndex = 43
        Me.Label5.Text = "操作手順"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button30.Location = New System.Drawing.Point(6, 20)
        Me.Button30.Margin = New System.Windows.Forms.Padding(0)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(116, 21)
        Me.Button30.TabIndex = 16
        Me.Button30.Text = "設定"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button31.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button31.Location = New System.Drawing.Point(8, 3)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(129, 24)
        Me.Button31.TabIndex = 26
        Me.Button31.Text = "概要"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Navy
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel44.Controls.Add(Me.Button32)
        Me.Panel44.Controls.Add(Me.Label28)
        Me.Panel44.Location = New System.Drawing.Point(3, 4)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(999, 47)
        Me.Panel44.TabIndex = 57
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Navy
        Me.Button32.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.Yellow
        Me.Button32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button32.Location = New System.Drawing.Point(889, 4)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(100, 27)
        Me.Button32.TabIndex = 16
        Me.Button32.Text = "Back　ホームへ"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Navy
        Me.Label28.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.Yellow
        Me.Label28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label28.Location = New System.Drawing.Point(4, 2)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(276, 43)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "ＤＸＦ変換"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox8.TabIndex = 55
        Me.PictureBox8.TabStop = False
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
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel8)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "動画制作"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.Panel33)
        Me.Panel8.Controls.Add(Me.Panel21)
        Me.Panel8.Controls.Add(Me.PictureBox3)
        Me.Panel8.Controls.Add(Me.TextBox2)
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1015, 648)
        Me.Panel8.TabIndex = 59
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel33.Controls.Add(Me.Panel36)
        Me.Panel33.Controls.Add(Me.Panel37)
        Me.Panel33.Controls.Add(Me.Button13)
        Me.Panel33.Controls.Add(Me.Panel38)
        Me.Panel33.Location = New System.Drawing.Point(3, 55)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(147, 554)
        Me.Panel33.TabIndex = 62
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel36.Controls.Add(Me.Label24)
        Me.Panel36.Controls.Add(Me.Button10)
        Me.Panel36.Location = New System.Drawing.Point(8, 185)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(129, 55)
        Me.Panel36.TabIndex = 33
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(4, 2)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 17)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "詳細"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(6, 19)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(116, 21)
        Me.Button10.TabIndex = 16
        Me.Button10.Text = "動画図"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.Label25)
        Me.Panel37.Controls.Add(Me.Button12)
        Me.Panel37.Location = New System.Drawing.Point(8, 126)
        Me.Panel37.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(129, 59)
        Me.Panel37.TabIndex = 31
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
        Me.Label25.Text = "制作"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(7, 22)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(116, 21)
        Me.Button12.TabIndex = 16
        Me.Button12.Text = "動画制作"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button13.Location = New System.Drawing.Point(8, 3)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(129, 24)
        Me.Button13.TabIndex = 26
        Me.Button13.Text = "概要"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel38.Controls.Add(Me.Button21)
        Me.Panel38.Controls.Add(Me.Button17)
        Me.Panel38.Controls.Add(Me.Label26)
        Me.Panel38.Controls.Add(Me.Button16)
        Me.Panel38.Location = New System.Drawing.Point(8, 33)
        Me.Panel38.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(129, 93)
        Me.Panel38.TabIndex = 30
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(6, 64)
        Me.Button21.Margin = New System.Windows.Forms.Padding(0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(116, 21)
        Me.Button21.TabIndex = 46
        Me.Button21.Text = "追加データ"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button17.Location = New System.Drawing.Point(6, 43)
        Me.Button17.Margin = New System.Windows.Forms.Padding(0)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(116, 21)
        Me.Button17.TabIndex = 45
        Me.Button17.Text = "制作"
        Me.Button17.UseVisualStyleBackColor = False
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
        Me.Label26.Text = "操作手順"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button16.Location = New System.Drawing.Point(6, 22)
        Me.Button16.Margin = New System.Windows.Forms.Padding(0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(116, 21)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "設定"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Navy
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel21.Controls.Add(Me.ButtonCH)
        Me.Panel21.Controls.Add(Me.Label8)
        Me.Panel21.Location = New System.Drawing.Point(3, 3)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(999, 47)
        Me.Panel21.TabIndex = 58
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
        Me.Label8.Text = "動画制作"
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
        Me.TabPage4.Text = "動画再生"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Controls.Add(Me.Panel22)
        Me.Panel11.Controls.Add(Me.PictureBox4)
        Me.Panel11.Controls.Add(Me.TextBox3)
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1015, 648)
        Me.Panel11.TabIndex = 59
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Controls.Add(Me.Panel18)
        Me.Panel12.Controls.Add(Me.Button4)
        Me.Panel12.ForeColor = System.Drawing.Color.White
        Me.Panel12.Location = New System.Drawing.Point(3, 55)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(147, 554)
        Me.Panel12.TabIndex = 63
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.Label3)
        Me.Panel13.Controls.Add(Me.Button1)
        Me.Panel13.Location = New System.Drawing.Point(8, 131)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(129, 55)
        Me.Panel13.TabIndex = 33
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
        Me.Label3.Text = "詳細"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(6, 19)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 21)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "動画図"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Controls.Add(Me.Button25)
        Me.Panel18.Controls.Add(Me.Button22)
        Me.Panel18.Controls.Add(Me.Label4)
        Me.Panel18.Controls.Add(Me.Button3)
        Me.Panel18.Location = New System.Drawing.Point(8, 33)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(129, 98)
        Me.Panel18.TabIndex = 31
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button25.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button25.ForeColor = System.Drawing.Color.White
        Me.Button25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button25.Location = New System.Drawing.Point(6, 21)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(116, 21)
        Me.Button25.TabIndex = 46
        Me.Button25.Text = "設定"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button22.Location = New System.Drawing.Point(6, 63)
        Me.Button22.Margin = New System.Windows.Forms.Padding(0)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(116, 21)
        Me.Button22.TabIndex = 47
        Me.Button22.Text = "追加データ"
        Me.Button22.UseVisualStyleBackColor = False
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
        Me.Label4.Text = "操作手順"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(6, 42)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 21)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "再生"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(8, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(129, 24)
        Me.Button4.TabIndex = 26
        Me.Button4.Text = "概要"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Navy
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel22.Controls.Add(Me.ButtonDH)
        Me.Panel22.Controls.Add(Me.Label9)
        Me.Panel22.Location = New System.Drawing.Point(3, 3)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(999, 47)
        Me.Panel22.TabIndex = 58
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
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Navy
        Me.Label9.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(4, 2)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(276, 43)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "動画再生"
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
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel14)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "立体制作"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Controls.Add(Me.Panel30)
        Me.Panel14.Controls.Add(Me.Panel23)
        Me.Panel14.Controls.Add(Me.PictureBox5)
        Me.Panel14.Controls.Add(Me.TextBox4)
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1015, 648)
        Me.Panel14.TabIndex = 59
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Panel31)
        Me.Panel30.Controls.Add(Me.Panel34)
        Me.Panel30.Controls.Add(Me.Button9)
        Me.Panel30.Controls.Add(Me.Panel35)
        Me.Panel30.Location = New System.Drawing.Point(3, 56)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(147, 554)
        Me.Panel30.TabIndex = 63
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel31.Controls.Add(Me.Label17)
        Me.Panel31.Controls.Add(Me.Button6)
        Me.Panel31.Location = New System.Drawing.Point(8, 179)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(129, 55)
        Me.Panel31.TabIndex = 33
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
        Me.Label17.Text = "詳細"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(6, 19)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(116, 21)
        Me.Button6.TabIndex = 16
        Me.Button6.Text = "立体図"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.Button2)
        Me.Panel34.Controls.Add(Me.Label20)
        Me.Panel34.Location = New System.Drawing.Point(8, 127)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(129, 52)
        Me.Panel34.TabIndex = 31
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(7, 22)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 21)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "立体制作"
        Me.Button2.UseVisualStyleBackColor = False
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
        Me.Label20.Text = "制作"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button9.Location = New System.Drawing.Point(8, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(129, 24)
        Me.Button9.TabIndex = 26
        Me.Button9.Text = "概要"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel35.Controls.Add(Me.Button23)
        Me.Panel35.Controls.Add(Me.Button20)
        Me.Panel35.Controls.Add(Me.Button14)
        Me.Panel35.Controls.Add(Me.Label21)
        Me.Panel35.Location = New System.Drawing.Point(8, 33)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(129, 95)
        Me.Panel35.TabIndex = 30
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button23.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button23.Location = New System.Drawing.Point(7, 64)
        Me.Button23.Margin = New System.Windows.Forms.Padding(0)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(116, 21)
        Me.Button23.TabIndex = 47
        Me.Button23.Text = "追加データ"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(7, 43)
        Me.Button20.Margin = New System.Windows.Forms.Padding(0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(116, 21)
        Me.Button20.TabIndex = 46
        Me.Button20.Text = "制作"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button14.Location = New System.Drawing.Point(7, 22)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(116, 21)
        Me.Button14.TabIndex = 43
        Me.Button14.Text = "設定"
        Me.Button14.UseVisualStyleBackColor = False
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
        Me.Label21.Text = "操作手順"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Navy
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Controls.Add(Me.ButtonEH)
        Me.Panel23.Controls.Add(Me.Label10)
        Me.Panel23.Location = New System.Drawing.Point(3, 3)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(999, 47)
        Me.Panel23.TabIndex = 58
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
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Navy
        Me.Label10.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Yellow
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(4, 2)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(276, 43)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "立体制作"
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
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel17)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "立体再生"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Controls.Add(Me.Panel39)
        Me.Panel17.Controls.Add(Me.Panel24)
        Me.Panel17.Controls.Add(Me.PictureBox6)
        Me.Panel17.Controls.Add(Me.TextBox5)
        Me.Panel17.Location = New System.Drawing.Point(0, 0)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(1015, 648)
        Me.Panel17.TabIndex = 59
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel39.Controls.Add(Me.Panel40)
        Me.Panel39.Controls.Add(Me.Panel41)
        Me.Panel39.Controls.Add(Me.Button19)
        Me.Panel39.Location = New System.Drawing.Point(3, 55)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(147, 554)
        Me.Panel39.TabIndex = 64
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.Button5)
        Me.Panel40.Controls.Add(Me.Label23)
        Me.Panel40.Controls.Add(Me.Button15)
        Me.Panel40.Location = New System.Drawing.Point(8, 130)
        Me.Panel40.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(129, 72)
        Me.Panel40.TabIndex = 33
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(6, 19)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(116, 21)
        Me.Button5.TabIndex = 34
        Me.Button5.Text = "立体視"
        Me.Button5.UseVisualStyleBackColor = False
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
        Me.Label23.Text = "詳細"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(6, 40)
        Me.Button15.Margin = New System.Windows.Forms.Padding(0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(116, 21)
        Me.Button15.TabIndex = 16
        Me.Button15.Text = "立体図"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel41.Controls.Add(Me.Button26)
        Me.Panel41.Controls.Add(Me.Button24)
        Me.Panel41.Controls.Add(Me.Label27)
        Me.Panel41.Controls.Add(Me.Button18)
        Me.Panel41.Location = New System.Drawing.Point(8, 33)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(129, 97)
        Me.Panel41.TabIndex = 31
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button26.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button26.ForeColor = System.Drawing.Color.White
        Me.Button26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button26.Location = New System.Drawing.Point(6, 21)
        Me.Button26.Margin = New System.Windows.Forms.Padding(0)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(116, 21)
        Me.Button26.TabIndex = 48
        Me.Button26.Text = "設定"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button24.ForeColor = System.Drawing.Color.White
        Me.Button24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button24.Location = New System.Drawing.Point(6, 63)
        Me.Button24.Margin = New System.Windows.Forms.Padding(0)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(116, 21)
        Me.Button24.TabIndex = 47
        Me.Button24.Text = "追加データ"
        Me.Button24.UseVisualStyleBackColor = False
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
        Me.Label27.Text = "操作手順"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button18.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button18.Location = New System.Drawing.Point(6, 42)
        Me.Button18.Margin = New System.Windows.Forms.Padding(0)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(116, 21)
        Me.Button18.TabIndex = 16
        Me.Button18.Text = "再生"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button19.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button19.Location = New System.Drawing.Point(8, 3)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(129, 24)
        Me.Button19.TabIndex = 26
        Me.Button19.Text = "概要"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Navy
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.ButtonFH)
        Me.Panel24.Controls.Add(Me.Label11)
        Me.Panel24.Location = New System.Drawing.Point(3, 3)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(999, 47)
        Me.Panel24.TabIndex = 58
        '
        'ButtonFH
        '
        Me.ButtonFH.BackColor = System.Drawing.Color.Navy
        Me.ButtonFH.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonFH.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonFH.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonFH.Location = New System.Drawing.Point(889, 4)
        Me.ButtonFH.Name = "ButtonFH"
        Me.ButtonFH.Size = New System.Drawing.Size(100, 27)
        Me.ButtonFH.TabIndex = 16
        Me.ButtonFH.Text = "Back　ホームへ"
        Me.ButtonFH.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Navy
        Me.Label11.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Yellow
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(4, 2)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(276, 43)
        Me.Label11.TabIndex = 6
        Me.Label11.Text = "立体再生"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox6.TabIndex = 55
        Me.PictureBox6.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.AllowDrop = True
        Me.TextBox5.Location = New System.Drawing.Point(156, 55)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox5.Size = New System.Drawing.Size(422, 557)
        Me.TextBox5.TabIndex = 54
        '
        'HomeManualForm2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1023, 646)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "HomeManualForm2"
        Me.Text = "解析Ⅲ取説"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel25.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel19.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel42.ResumeLayout(False)
        Me.Panel43.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel33.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel38.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel30.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
