<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 設定歯車設定
    Inherits System.Windows.Forms.Form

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
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel66 = New System.Windows.Forms.Panel()
        Me.Panel92 = New System.Windows.Forms.Panel()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.RadioButton56 = New System.Windows.Forms.RadioButton()
        Me.RadioButton210 = New System.Windows.Forms.RadioButton()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel80 = New System.Windows.Forms.Panel()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.RadioButton89 = New System.Windows.Forms.RadioButton()
        Me.RadioButton90 = New System.Windows.Forms.RadioButton()
        Me.RadioButton91 = New System.Windows.Forms.RadioButton()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.RadioButton103 = New System.Windows.Forms.RadioButton()
        Me.RadioButton92 = New System.Windows.Forms.RadioButton()
        Me.RadioButton104 = New System.Windows.Forms.RadioButton()
        Me.RadioButton93 = New System.Windows.Forms.RadioButton()
        Me.RadioButton105 = New System.Windows.Forms.RadioButton()
        Me.RadioButton94 = New System.Windows.Forms.RadioButton()
        Me.RadioButton277 = New System.Windows.Forms.RadioButton()
        Me.Panel67 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel70 = New System.Windows.Forms.Panel()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.RadioButton192 = New System.Windows.Forms.RadioButton()
        Me.RadioButton193 = New System.Windows.Forms.RadioButton()
        Me.RadioButton194 = New System.Windows.Forms.RadioButton()
        Me.RadioButton195 = New System.Windows.Forms.RadioButton()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.RadioButton196 = New System.Windows.Forms.RadioButton()
        Me.RadioButton197 = New System.Windows.Forms.RadioButton()
        Me.RadioButton198 = New System.Windows.Forms.RadioButton()
        Me.Panel69 = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.RadioButton95 = New System.Windows.Forms.RadioButton()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.RadioButton189 = New System.Windows.Forms.RadioButton()
        Me.RadioButton190 = New System.Windows.Forms.RadioButton()
        Me.RadioButton191 = New System.Windows.Forms.RadioButton()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.RadioButton50 = New System.Windows.Forms.RadioButton()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.RadioButton54 = New System.Windows.Forms.RadioButton()
        Me.RadioButton88 = New System.Windows.Forms.RadioButton()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel66.SuspendLayout()
        Me.Panel92.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel80.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel70.SuspendLayout()
        Me.Panel69.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Location = New System.Drawing.Point(2, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1009, 635)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel66)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1001, 609)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "歯車設定"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel66.Controls.Add(Me.Panel92)
        Me.Panel66.Controls.Add(Me.Panel16)
        Me.Panel66.Location = New System.Drawing.Point(0, 3)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(1005, 610)
        Me.Panel66.TabIndex = 61
        '
        'Panel92
        '
        Me.Panel92.BackColor = System.Drawing.Color.Green
        Me.Panel92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel92.Controls.Add(Me.Button14)
        Me.Panel92.Controls.Add(Me.Button15)
        Me.Panel92.Controls.Add(Me.Label169)
        Me.Panel92.ForeColor = System.Drawing.Color.White
        Me.Panel92.Location = New System.Drawing.Point(3, 3)
        Me.Panel92.Name = "Panel92"
        Me.Panel92.Size = New System.Drawing.Size(981, 58)
        Me.Panel92.TabIndex = 9
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button14.Location = New System.Drawing.Point(779, 10)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(73, 21)
        Me.Button14.TabIndex = 31
        Me.Button14.Text = "Help 取説"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Navy
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Yellow
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(858, 8)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(100, 25)
        Me.Button15.TabIndex = 10
        Me.Button15.Text = "Back　ホームへ"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.Green
        Me.Label169.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label169.ForeColor = System.Drawing.Color.Yellow
        Me.Label169.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label169.Location = New System.Drawing.Point(4, 8)
        Me.Label169.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(250, 39)
        Me.Label169.TabIndex = 6
        Me.Label169.Text = "歯車設定"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel16.Controls.Add(Me.Panel28)
        Me.Panel16.Controls.Add(Me.Panel27)
        Me.Panel16.ForeColor = System.Drawing.Color.White
        Me.Panel16.Location = New System.Drawing.Point(4, 69)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(980, 532)
        Me.Panel16.TabIndex = 36
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel28.Controls.Add(Me.Label68)
        Me.Panel28.Controls.Add(Me.Label137)
        Me.Panel28.Controls.Add(Me.RadioButton35)
        Me.Panel28.Controls.Add(Me.RadioButton23)
        Me.Panel28.Controls.Add(Me.Label67)
        Me.Panel28.Controls.Add(Me.RadioButton36)
        Me.Panel28.Location = New System.Drawing.Point(500, 23)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(463, 102)
        Me.Panel28.TabIndex = 41
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label137.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label137.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label137.Location = New System.Drawing.Point(4, 8)
        Me.Label137.Margin = New System.Windows.Forms.Padding(0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(132, 19)
        Me.Label137.TabIndex = 46
        Me.Label137.Text = "歯面の左右"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label68.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(126, 64)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(243, 19)
        Me.Label68.TabIndex = 44
        Me.Label68.Text = "※左ねじれホイールの場合は右歯面です．"
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton35.Location = New System.Drawing.Point(52, 64)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton35.TabIndex = 3
        Me.RadioButton35.Text = "左歯面"
        Me.RadioButton35.UseVisualStyleBackColor = False
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(126, 42)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(243, 19)
        Me.Label67.TabIndex = 29
        Me.Label67.Text = "※左ねじれホイールの場合は左歯面です．"
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton36.Checked = True
        Me.RadioButton36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton36.Location = New System.Drawing.Point(52, 42)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton36.TabIndex = 2
        Me.RadioButton36.TabStop = True
        Me.RadioButton36.Text = "右歯面"
        Me.RadioButton36.UseVisualStyleBackColor = False
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton23.Location = New System.Drawing.Point(756, 14)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton23.TabIndex = 9
        Me.RadioButton23.Text = "触線"
        Me.RadioButton23.UseVisualStyleBackColor = False
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel27.Controls.Add(Me.RadioButton210)
        Me.Panel27.Controls.Add(Me.RadioButton55)
        Me.Panel27.Controls.Add(Me.Label129)
        Me.Panel27.Controls.Add(Me.RadioButton56)
        Me.Panel27.Location = New System.Drawing.Point(19, 23)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(463, 102)
        Me.Panel27.TabIndex = 40
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton55.Location = New System.Drawing.Point(52, 61)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(66, 16)
        Me.RadioButton55.TabIndex = 3
        Me.RadioButton55.Text = "左ねじれ"
        Me.RadioButton55.UseVisualStyleBackColor = False
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton56.Checked = True
        Me.RadioButton56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton56.Location = New System.Drawing.Point(52, 36)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(66, 16)
        Me.RadioButton56.TabIndex = 2
        Me.RadioButton56.TabStop = True
        Me.RadioButton56.Text = "右ねじれ"
        Me.RadioButton56.UseVisualStyleBackColor = False
        '
        'RadioButton210
        '
        Me.RadioButton210.AutoSize = True
        Me.RadioButton210.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton210.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton210.Location = New System.Drawing.Point(756, 14)
        Me.RadioButton210.Name = "RadioButton210"
        Me.RadioButton210.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton210.TabIndex = 9
        Me.RadioButton210.Text = "触線"
        Me.RadioButton210.UseVisualStyleBackColor = False
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label129.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label129.Location = New System.Drawing.Point(4, 5)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(301, 19)
        Me.Label129.TabIndex = 26
        Me.Label129.Text = "ねじれ方向"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel80)
        Me.TabPage1.Controls.Add(Me.Panel67)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1001, 609)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel80
        '
        Me.Panel80.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel80.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel80.Controls.Add(Me.Label130)
        Me.Panel80.Controls.Add(Me.Panel37)
        Me.Panel80.Enabled = False
        Me.Panel80.ForeColor = System.Drawing.Color.White
        Me.Panel80.Location = New System.Drawing.Point(6, 12)
        Me.Panel80.Name = "Panel80"
        Me.Panel80.Size = New System.Drawing.Size(191, 510)
        Me.Panel80.TabIndex = 35
        Me.Panel80.Visible = False
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label130.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Yellow
        Me.Label130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label130.Location = New System.Drawing.Point(24, 19)
        Me.Label130.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(259, 28)
        Me.Label130.TabIndex = 36
        Me.Label130.Text = "ＷＩウォームギヤ"
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.Label79)
        Me.Panel37.Controls.Add(Me.Label80)
        Me.Panel37.Controls.Add(Me.RadioButton89)
        Me.Panel37.Controls.Add(Me.RadioButton90)
        Me.Panel37.Controls.Add(Me.RadioButton91)
        Me.Panel37.Controls.Add(Me.Label81)
        Me.Panel37.Controls.Add(Me.RadioButton103)
        Me.Panel37.Controls.Add(Me.RadioButton92)
        Me.Panel37.Controls.Add(Me.RadioButton104)
        Me.Panel37.Controls.Add(Me.RadioButton93)
        Me.Panel37.Controls.Add(Me.RadioButton105)
        Me.Panel37.Controls.Add(Me.RadioButton94)
        Me.Panel37.Controls.Add(Me.RadioButton277)
        Me.Panel37.Enabled = False
        Me.Panel37.Location = New System.Drawing.Point(28, 59)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(147, 376)
        Me.Panel37.TabIndex = 27
        Me.Panel37.Visible = False
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label79.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(4, 274)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(110, 19)
        Me.Label79.TabIndex = 15
        Me.Label79.Text = "【平歯車】"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(4, 211)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(110, 19)
        Me.Label80.TabIndex = 14
        Me.Label80.Text = "【かさ歯車】"
        '
        'RadioButton89
        '
        Me.RadioButton89.AutoSize = True
        Me.RadioButton89.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton89.ForeColor = System.Drawing.Color.White
        Me.RadioButton89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton89.Location = New System.Drawing.Point(24, 167)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(46, 16)
        Me.RadioButton89.TabIndex = 13
        Me.RadioButton89.Text = "ラック"
        Me.RadioButton89.UseVisualStyleBackColor = False
        '
        'RadioButton90
        '
        Me.RadioButton90.AutoSize = True
        Me.RadioButton90.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton90.ForeColor = System.Drawing.Color.White
        Me.RadioButton90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton90.Location = New System.Drawing.Point(24, 145)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(90, 16)
        Me.RadioButton90.TabIndex = 12
        Me.RadioButton90.Text = "ハイポイドギヤ"
        Me.RadioButton90.UseVisualStyleBackColor = False
        '
        'RadioButton91
        '
        Me.RadioButton91.AutoSize = True
        Me.RadioButton91.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton91.ForeColor = System.Drawing.Color.White
        Me.RadioButton91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton91.Location = New System.Drawing.Point(24, 123)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton91.TabIndex = 11
        Me.RadioButton91.Text = "フェースギヤ"
        Me.RadioButton91.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label81.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(4, 16)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(110, 19)
        Me.Label81.TabIndex = 11
        Me.Label81.Text = "【食違い軸歯車】"
        '
        'RadioButton103
        '
        Me.RadioButton103.AutoSize = True
        Me.RadioButton103.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton103.Location = New System.Drawing.Point(756, 14)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton103.TabIndex = 9
        Me.RadioButton103.Text = "触線"
        Me.RadioButton103.UseVisualStyleBackColor = False
        '
        'RadioButton92
        '
        Me.RadioButton92.AutoSize = True
        Me.RadioButton92.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton92.ForeColor = System.Drawing.Color.White
        Me.RadioButton92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton92.Location = New System.Drawing.Point(24, 98)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(104, 16)
        Me.RadioButton92.TabIndex = 5
        Me.RadioButton92.Text = "鼓型ウォームギヤ"
        Me.RadioButton92.UseVisualStyleBackColor = False
        '
        'RadioButton104
        '
        Me.RadioButton104.AutoSize = True
        Me.RadioButton104.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton104.ForeColor = System.Drawing.Color.White
        Me.RadioButton104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton104.Location = New System.Drawing.Point(24, 296)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton104.TabIndex = 5
        Me.RadioButton104.Text = "平歯車"
        Me.RadioButton104.UseVisualStyleBackColor = False
        '
        'RadioButton93
        '
        Me.RadioButton93.AutoSize = True
        Me.RadioButton93.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton93.ForeColor = System.Drawing.Color.White
        Me.RadioButton93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton93.Location = New System.Drawing.Point(24, 76)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(67, 16)
        Me.RadioButton93.TabIndex = 3
        Me.RadioButton93.Text = "ねじ歯車"
        Me.RadioButton93.UseVisualStyleBackColor = False
        '
        'RadioButton105
        '
        Me.RadioButton105.AutoSize = True
        Me.RadioButton105.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton105.ForeColor = System.Drawing.Color.White
        Me.RadioButton105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton105.Location = New System.Drawing.Point(24, 233)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(65, 16)
        Me.RadioButton105.TabIndex = 3
        Me.RadioButton105.Text = "かさ歯車"
        Me.RadioButton105.UseVisualStyleBackColor = False
        '
        'RadioButton94
        '
        Me.RadioButton94.AutoSize = True
        Me.RadioButton94.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton94.ForeColor = System.Drawing.Color.White
        Me.RadioButton94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton94.Location = New System.Drawing.Point(24, 38)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(80, 16)
        Me.RadioButton94.TabIndex = 2
        Me.RadioButton94.Text = "ウォームギヤ"
        Me.RadioButton94.UseVisualStyleBackColor = False
        '
        'RadioButton277
        '
        Me.RadioButton277.AutoSize = True
        Me.RadioButton277.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton277.Checked = True
        Me.RadioButton277.ForeColor = System.Drawing.Color.White
        Me.RadioButton277.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton277.Location = New System.Drawing.Point(24, 54)
        Me.RadioButton277.Name = "RadioButton277"
        Me.RadioButton277.Size = New System.Drawing.Size(103, 16)
        Me.RadioButton277.TabIndex = 2
        Me.RadioButton277.TabStop = True
        Me.RadioButton277.Text = "ウォームギヤ　ＷＩ"
        Me.RadioButton277.UseVisualStyleBackColor = False
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel67.Controls.Add(Me.Panel13)
        Me.Panel67.Controls.Add(Me.Label146)
        Me.Panel67.Enabled = False
        Me.Panel67.ForeColor = System.Drawing.Color.White
        Me.Panel67.Location = New System.Drawing.Point(203, 17)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(353, 510)
        Me.Panel67.TabIndex = 36
        Me.Panel67.Visible = False
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.Panel70)
        Me.Panel13.Controls.Add(Me.Panel69)
        Me.Panel13.Controls.Add(Me.Panel31)
        Me.Panel13.Controls.Add(Me.Panel32)
        Me.Panel13.Controls.Add(Me.Panel34)
        Me.Panel13.Controls.Add(Me.Panel35)
        Me.Panel13.Controls.Add(Me.RadioButton88)
        Me.Panel13.Location = New System.Drawing.Point(16, 32)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(321, 471)
        Me.Panel13.TabIndex = 40
        '
        'Panel70
        '
        Me.Panel70.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel70.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel70.Controls.Add(Me.TextBox7)
        Me.Panel70.Controls.Add(Me.TextBox6)
        Me.Panel70.Controls.Add(Me.Label83)
        Me.Panel70.Controls.Add(Me.Label135)
        Me.Panel70.Controls.Add(Me.Label136)
        Me.Panel70.Controls.Add(Me.RadioButton192)
        Me.Panel70.Controls.Add(Me.RadioButton193)
        Me.Panel70.Controls.Add(Me.RadioButton194)
        Me.Panel70.Controls.Add(Me.RadioButton195)
        Me.Panel70.Controls.Add(Me.Label84)
        Me.Panel70.Controls.Add(Me.RadioButton196)
        Me.Panel70.Controls.Add(Me.RadioButton197)
        Me.Panel70.Controls.Add(Me.RadioButton198)
        Me.Panel70.Enabled = False
        Me.Panel70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel70.Location = New System.Drawing.Point(161, 238)
        Me.Panel70.Name = "Panel70"
        Me.Panel70.Size = New System.Drawing.Size(153, 226)
        Me.Panel70.TabIndex = 49
        Me.Panel70.Visible = False
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(100, 122)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(44, 19)
        Me.TextBox7.TabIndex = 57
        Me.TextBox7.Text = "50"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(100, 140)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(44, 19)
        Me.TextBox6.TabIndex = 59
        Me.TextBox6.Text = "50"
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label83.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(15, 143)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(84, 19)
        Me.Label83.TabIndex = 60
        Me.Label83.Text = "左歯面　ＲvLm"
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label135.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label135.Location = New System.Drawing.Point(68, 110)
        Me.Label135.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(84, 19)
        Me.Label135.TabIndex = 61
        Me.Label135.Text = "歯形半径(mm)"
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label136.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.White
        Me.Label136.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label136.Location = New System.Drawing.Point(15, 129)
        Me.Label136.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(84, 14)
        Me.Label136.TabIndex = 58
        Me.Label136.Text = "右歯面　ＲvRm"
        '
        'RadioButton192
        '
        Me.RadioButton192.AutoSize = True
        Me.RadioButton192.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton192.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton192.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton192.Location = New System.Drawing.Point(10, 52)
        Me.RadioButton192.Name = "RadioButton192"
        Me.RadioButton192.Size = New System.Drawing.Size(142, 16)
        Me.RadioButton192.TabIndex = 3
        Me.RadioButton192.Text = "球面ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄ系"
        Me.RadioButton192.UseVisualStyleBackColor = False
        '
        'RadioButton193
        '
        Me.RadioButton193.AutoSize = True
        Me.RadioButton193.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton193.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton193.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton193.Location = New System.Drawing.Point(10, 194)
        Me.RadioButton193.Name = "RadioButton193"
        Me.RadioButton193.Size = New System.Drawing.Size(60, 16)
        Me.RadioButton193.TabIndex = 13
        Me.RadioButton193.Text = "ピッチ面"
        Me.RadioButton193.UseVisualStyleBackColor = False
        '
        'RadioButton194
        '
        Me.RadioButton194.AutoSize = True
        Me.RadioButton194.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton194.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton194.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton194.Location = New System.Drawing.Point(10, 172)
        Me.RadioButton194.Name = "RadioButton194"
        Me.RadioButton194.Size = New System.Drawing.Size(72, 16)
        Me.RadioButton194.TabIndex = 12
        Me.RadioButton194.Text = "ウォーム面"
        Me.RadioButton194.UseVisualStyleBackColor = False
        '
        'RadioButton195
        '
        Me.RadioButton195.AutoSize = True
        Me.RadioButton195.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton195.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton195.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton195.Location = New System.Drawing.Point(10, 105)
        Me.RadioButton195.Name = "RadioButton195"
        Me.RadioButton195.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton195.TabIndex = 11
        Me.RadioButton195.Text = "回転面"
        Me.RadioButton195.UseVisualStyleBackColor = False
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label84.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(7, 4)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(92, 19)
        Me.Label84.TabIndex = 10
        Me.Label84.Text = "媒介歯面形状"
        '
        'RadioButton196
        '
        Me.RadioButton196.AutoSize = True
        Me.RadioButton196.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton196.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton196.Location = New System.Drawing.Point(756, 14)
        Me.RadioButton196.Name = "RadioButton196"
        Me.RadioButton196.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton196.TabIndex = 9
        Me.RadioButton196.Text = "触線"
        Me.RadioButton196.UseVisualStyleBackColor = False
        '
        'RadioButton197
        '
        Me.RadioButton197.AutoSize = True
        Me.RadioButton197.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton197.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton197.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton197.Location = New System.Drawing.Point(10, 83)
        Me.RadioButton197.Name = "RadioButton197"
        Me.RadioButton197.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton197.TabIndex = 5
        Me.RadioButton197.Text = "柱面"
        Me.RadioButton197.UseVisualStyleBackColor = False
        '
        'RadioButton198
        '
        Me.RadioButton198.AutoSize = True
        Me.RadioButton198.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton198.Checked = True
        Me.RadioButton198.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton198.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton198.Location = New System.Drawing.Point(10, 25)
        Me.RadioButton198.Name = "RadioButton198"
        Me.RadioButton198.Size = New System.Drawing.Size(119, 18)
        Me.RadioButton198.TabIndex = 2
        Me.RadioButton198.TabStop = True
        Me.RadioButton198.Text = "ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄ系"
        Me.RadioButton198.UseCompatibleTextRendering = True
        Me.RadioButton198.UseVisualStyleBackColor = False
        '
        'Panel69
        '
        Me.Panel69.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel69.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel69.Controls.Add(Me.TextBox2)
        Me.Panel69.Controls.Add(Me.TextBox3)
        Me.Panel69.Controls.Add(Me.Label131)
        Me.Panel69.Controls.Add(Me.Label132)
        Me.Panel69.Controls.Add(Me.Label134)
        Me.Panel69.Controls.Add(Me.RadioButton95)
        Me.Panel69.Controls.Add(Me.Label78)
        Me.Panel69.Controls.Add(Me.RadioButton189)
        Me.Panel69.Controls.Add(Me.RadioButton190)
        Me.Panel69.Controls.Add(Me.RadioButton191)
        Me.Panel69.Enabled = False
        Me.Panel69.Location = New System.Drawing.Point(161, 83)
        Me.Panel69.Name = "Panel69"
        Me.Panel69.Size = New System.Drawing.Size(153, 150)
        Me.Panel69.TabIndex = 48
        Me.Panel69.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(102, 77)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(44, 19)
        Me.TextBox2.TabIndex = 52
        Me.TextBox2.Text = "60"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(102, 57)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(44, 19)
        Me.TextBox3.TabIndex = 50
        Me.TextBox3.Text = "60"
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label131.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.White
        Me.Label131.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label131.Location = New System.Drawing.Point(15, 79)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(84, 19)
        Me.Label131.TabIndex = 54
        Me.Label131.Text = "左歯面　ＲｕLm"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label132.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label132.Location = New System.Drawing.Point(58, 44)
        Me.Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(94, 19)
        Me.Label132.TabIndex = 55
        Me.Label132.Text = "歯形半径　(mm)"
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label134.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label134.Location = New System.Drawing.Point(15, 63)
        Me.Label134.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(84, 14)
        Me.Label134.TabIndex = 53
        Me.Label134.Text = "右歯面　ＲｕRm"
        '
        'RadioButton95
        '
        Me.RadioButton95.AutoSize = True
        Me.RadioButton95.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton95.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton95.Location = New System.Drawing.Point(10, 98)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(84, 16)
        Me.RadioButton95.TabIndex = 11
        Me.RadioButton95.Text = "インボリュート"
        Me.RadioButton95.UseVisualStyleBackColor = False
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label78.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(4, 2)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(92, 19)
        Me.Label78.TabIndex = 10
        Me.Label78.Text = "媒介歯形形状"
        '
        'RadioButton189
        '
        Me.RadioButton189.AutoSize = True
        Me.RadioButton189.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton189.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton189.Location = New System.Drawing.Point(756, 14)
        Me.RadioButton189.Name = "RadioButton189"
        Me.RadioButton189.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton189.TabIndex = 9
        Me.RadioButton189.Text = "触線"
        Me.RadioButton189.UseVisualStyleBackColor = False
        '
        'RadioButton190
        '
        Me.RadioButton190.AutoSize = True
        Me.RadioButton190.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton190.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton190.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton190.Location = New System.Drawing.Point(10, 43)
        Me.RadioButton190.Name = "RadioButton190"
        Me.RadioButton190.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton190.TabIndex = 3
        Me.RadioButton190.Text = "円弧"
        Me.RadioButton190.UseVisualStyleBackColor = False
        '
        'RadioButton191
        '
        Me.RadioButton191.AutoSize = True
        Me.RadioButton191.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton191.Checked = True
        Me.RadioButton191.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton191.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton191.Location = New System.Drawing.Point(10, 24)
        Me.RadioButton191.Name = "RadioButton191"
        Me.RadioButton191.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton191.TabIndex = 2
        Me.RadioButton191.TabStop = True
        Me.RadioButton191.Text = "直線"
        Me.RadioButton191.UseVisualStyleBackColor = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel31.Controls.Add(Me.RadioButton34)
        Me.Panel31.Controls.Add(Me.Label72)
        Me.Panel31.Location = New System.Drawing.Point(161, 3)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(153, 72)
        Me.Panel31.TabIndex = 45
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton34.Location = New System.Drawing.Point(756, 14)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton34.TabIndex = 9
        Me.RadioButton34.Text = "触線"
        Me.RadioButton34.UseVisualStyleBackColor = False
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label72.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label72.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label72.Location = New System.Drawing.Point(4, 1)
        Me.Label72.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(95, 24)
        Me.Label72.TabIndex = 43
        Me.Label72.Text = "歯面の左右"
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Controls.Add(Me.TextBox5)
        Me.Panel32.Controls.Add(Me.TextBox4)
        Me.Panel32.Controls.Add(Me.Label73)
        Me.Panel32.Controls.Add(Me.Label74)
        Me.Panel32.Controls.Add(Me.Label82)
        Me.Panel32.Controls.Add(Me.RadioButton42)
        Me.Panel32.Controls.Add(Me.RadioButton37)
        Me.Panel32.Controls.Add(Me.RadioButton38)
        Me.Panel32.Controls.Add(Me.RadioButton39)
        Me.Panel32.Controls.Add(Me.Label75)
        Me.Panel32.Controls.Add(Me.RadioButton40)
        Me.Panel32.Controls.Add(Me.RadioButton41)
        Me.Panel32.Controls.Add(Me.RadioButton43)
        Me.Panel32.Location = New System.Drawing.Point(6, 238)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(153, 226)
        Me.Panel32.TabIndex = 47
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(102, 122)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(44, 19)
        Me.TextBox5.TabIndex = 51
        Me.TextBox5.Text = "50"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(102, 140)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(44, 19)
        Me.TextBox4.TabIndex = 53
        Me.TextBox4.Text = "50"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label73.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label73.Location = New System.Drawing.Point(15, 143)
        Me.Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(84, 19)
        Me.Label73.TabIndex = 54
        Me.Label73.Text = "左歯面　ＲvL"
        Me.Label73.UseCompatibleTextRendering = True
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(73, 110)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(85, 19)
        Me.Label74.TabIndex = 55
        Me.Label74.Text = "歯筋半径(mm)"
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(15, 129)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(84, 14)
        Me.Label82.TabIndex = 52
        Me.Label82.Text = "右歯面　ＲvR"
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton42.Location = New System.Drawing.Point(10, 52)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(142, 16)
        Me.RadioButton42.TabIndex = 3
        Me.RadioButton42.Text = "球面ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄ系"
        Me.RadioButton42.UseVisualStyleBackColor = False
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton37.Location = New System.Drawing.Point(10, 199)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(60, 16)
        Me.RadioButton37.TabIndex = 13
        Me.RadioButton37.Text = "ピッチ面"
        Me.RadioButton37.UseVisualStyleBackColor = False
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton38.Location = New System.Drawing.Point(10, 177)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(72, 16)
        Me.RadioButton38.TabIndex = 12
        Me.RadioButton38.Text = "ウォーム面"
        Me.RadioButton38.UseVisualStyleBackColor = False
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton39.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton39.Location = New System.Drawing.Point(10, 105)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton39.TabIndex = 11
        Me.RadioButton39.Text = "回転面"
        Me.RadioButton39.UseVisualStyleBackColor = False
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label75.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(7, 4)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(92, 19)
        Me.Label75.TabIndex = 10
        Me.Label75.Text = "歯面形状"
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton40.Location = New System.Drawing.Point(756, 14)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton40.TabIndex = 9
        Me.RadioButton40.Text = "触線"
        Me.RadioButton40.UseVisualStyleBackColor = False
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton41.Location = New System.Drawing.Point(10, 79)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton41.TabIndex = 5
        Me.RadioButton41.Text = "柱面"
        Me.RadioButton41.UseVisualStyleBackColor = False
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton43.Checked = True
        Me.RadioButton43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton43.Location = New System.Drawing.Point(10, 26)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(119, 18)
        Me.RadioButton43.TabIndex = 2
        Me.RadioButton43.TabStop = True
        Me.RadioButton43.Text = "ｲﾝﾎﾞﾘｭｰﾄﾍﾘｺｲﾄ系"
        Me.RadioButton43.UseCompatibleTextRendering = True
        Me.RadioButton43.UseVisualStyleBackColor = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.TextBox47)
        Me.Panel34.Controls.Add(Me.TextBox1)
        Me.Panel34.Controls.Add(Me.Label101)
        Me.Panel34.Controls.Add(Me.Label133)
        Me.Panel34.Controls.Add(Me.RadioButton45)
        Me.Panel34.Controls.Add(Me.Label76)
        Me.Panel34.Controls.Add(Me.Label86)
        Me.Panel34.Controls.Add(Me.RadioButton50)
        Me.Panel34.Controls.Add(Me.RadioButton51)
        Me.Panel34.Controls.Add(Me.RadioButton52)
        Me.Panel34.Location = New System.Drawing.Point(6, 83)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(153, 150)
        Me.Panel34.TabIndex = 46
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(102, 58)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(44, 19)
        Me.TextBox47.TabIndex = 41
        Me.TextBox47.Text = "50"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(102, 76)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(44, 19)
        Me.TextBox1.TabIndex = 47
        Me.TextBox1.Text = "50"
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(15, 78)
        Me.Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(84, 19)
        Me.Label101.TabIndex = 48
        Me.Label101.Text = "左歯面　ＲｕL"
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label133.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label133.Location = New System.Drawing.Point(64, 45)
        Me.Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(94, 19)
        Me.Label133.TabIndex = 49
        Me.Label133.Text = "歯形半径　(mm)"
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton45.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton45.Location = New System.Drawing.Point(10, 109)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(84, 16)
        Me.RadioButton45.TabIndex = 11
        Me.RadioButton45.Text = "インボリュート"
        Me.RadioButton45.UseVisualStyleBackColor = False
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label76.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(4, 2)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(92, 19)
        Me.Label76.TabIndex = 10
        Me.Label76.Text = "歯形形状"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label86.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(15, 64)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(84, 14)
        Me.Label86.TabIndex = 46
        Me.Label86.Text = "右歯面　ＲｕR"
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton50.Location = New System.Drawing.Point(756, 14)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton50.TabIndex = 9
        Me.RadioButton50.Text = "触線"
        Me.RadioButton50.UseVisualStyleBackColor = False
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton51.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton51.Location = New System.Drawing.Point(10, 43)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton51.TabIndex = 3
        Me.RadioButton51.Text = "円弧"
        Me.RadioButton51.UseVisualStyleBackColor = False
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.RadioButton52.Checked = True
        Me.RadioButton52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.RadioButton52.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton52.Location = New System.Drawing.Point(10, 24)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton52.TabIndex = 2
        Me.RadioButton52.TabStop = True
        Me.RadioButton52.Text = "直線"
        Me.RadioButton52.UseVisualStyleBackColor = False
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel35.Controls.Add(Me.Label77)
        Me.Panel35.Controls.Add(Me.RadioButton54)
        Me.Panel35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel35.Location = New System.Drawing.Point(6, 3)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(153, 72)
        Me.Panel35.TabIndex = 44
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label77.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(4, 0)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(92, 19)
        Me.Label77.TabIndex = 41
        Me.Label77.Text = "ねじれ方向"
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton54.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton54.Location = New System.Drawing.Point(756, 14)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton54.TabIndex = 9
        Me.RadioButton54.Text = "触線"
        Me.RadioButton54.UseVisualStyleBackColor = False
        '
        'RadioButton88
        '
        Me.RadioButton88.AutoSize = True
        Me.RadioButton88.BackColor = System.Drawing.Color.Yellow
        Me.RadioButton88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton88.Location = New System.Drawing.Point(756, 14)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton88.TabIndex = 9
        Me.RadioButton88.Text = "触線"
        Me.RadioButton88.UseVisualStyleBackColor = False
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label146.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Yellow
        Me.Label146.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label146.Location = New System.Drawing.Point(19, 9)
        Me.Label146.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(92, 19)
        Me.Label146.TabIndex = 33
        Me.Label146.Text = "歯面１"
        '
        '設定歯車設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1023, 646)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "設定歯車設定"
        Me.Text = "歯車設定"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel66.ResumeLayout(False)
        Me.Panel92.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.Panel80.ResumeLayout(False)
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel67.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel70.ResumeLayout(False)
        Me.Panel70.PerformLayout()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel35.ResumeLayout(False)
        Me.Panel35.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel66 As System.Windows.Forms.Panel
    Friend WithEvents Panel92 As System.Windows.Forms.Panel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton210 As System.Windows.Forms.RadioButton
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents RadioButton89 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton90 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton91 As System.Windows.Forms.RadioButton
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents RadioButton103 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton92 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton104 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton93 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton105 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton94 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton277 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel67 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel70 As System.Windows.Forms.Panel
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents RadioButton192 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton193 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton194 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton195 As System.Windows.Forms.RadioButton
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents RadioButton196 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton197 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton198 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel69 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents RadioButton95 As System.Windows.Forms.RadioButton
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents RadioButton189 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton190 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton191 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton88 As System.Windows.Forms.RadioButton
    Friend WithEvents Label146 As System.Windows.Forms.Label
End Class
