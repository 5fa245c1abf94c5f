<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 設定取説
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
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.ButtonA20 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonA10 = New System.Windows.Forms.Button()
        Me.ButtonA9 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonA6 = New System.Windows.Forms.Button()
        Me.ButtonA5 = New System.Windows.Forms.Button()
        Me.ButtonA7 = New System.Windows.Forms.Button()
        Me.ButtonA8 = New System.Windows.Forms.Button()
        Me.ButtonA1 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ButtonA3 = New System.Windows.Forms.Button()
        Me.ButtonA2 = New System.Windows.Forms.Button()
        Me.ButtonA4 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonB4 = New System.Windows.Forms.Button()
        Me.ButtonB3 = New System.Windows.Forms.Button()
        Me.ButtonB1 = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DisplaySettingsButton = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.ButtonB20 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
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
        Me.TabPage1.Text = "歯車設定"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Navy
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.ButtonA20)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Location = New System.Drawing.Point(7, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(999, 47)
        Me.Panel3.TabIndex = 56
        '
        'ButtonA20
        '
        Me.ButtonA20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonA20.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonA20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA20.Location = New System.Drawing.Point(866, 3)
        Me.ButtonA20.Name = "ButtonA20"
        Me.ButtonA20.Size = New System.Drawing.Size(126, 27)
        Me.ButtonA20.TabIndex = 16
        Me.ButtonA20.Text = "Back　歯車設定へ"
        Me.ButtonA20.UseVisualStyleBackColor = False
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
        Me.Label1.Text = "歯車設定"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.PictureBox1)
        Me.Panel5.Controls.Add(Me.TextBox77)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Location = New System.Drawing.Point(2, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1015, 648)
        Me.Panel5.TabIndex = 58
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
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Panel1)
        Me.Panel6.Controls.Add(Me.ButtonA1)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Location = New System.Drawing.Point(3, 55)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(147, 554)
        Me.Panel6.TabIndex = 53
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ButtonA10)
        Me.Panel1.Controls.Add(Me.ButtonA9)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ButtonA6)
        Me.Panel1.Controls.Add(Me.ButtonA5)
        Me.Panel1.Controls.Add(Me.ButtonA7)
        Me.Panel1.Controls.Add(Me.ButtonA8)
        Me.Panel1.Location = New System.Drawing.Point(8, 148)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(129, 162)
        Me.Panel1.TabIndex = 31
        '
        'ButtonA10
        '
        Me.ButtonA10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA10.ForeColor = System.Drawing.Color.Black
        Me.ButtonA10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA10.Location = New System.Drawing.Point(6, 132)
        Me.ButtonA10.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA10.Name = "ButtonA10"
        Me.ButtonA10.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA10.TabIndex = 32
        Me.ButtonA10.Text = "左歯面"
        Me.ButtonA10.UseVisualStyleBackColor = False
        '
        'ButtonA9
        '
        Me.ButtonA9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA9.ForeColor = System.Drawing.Color.Black
        Me.ButtonA9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA9.Location = New System.Drawing.Point(6, 111)
        Me.ButtonA9.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA9.Name = "ButtonA9"
        Me.ButtonA9.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA9.TabIndex = 43
        Me.ButtonA9.Text = "右歯面"
        Me.ButtonA9.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(5, 5)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 17)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "詳細"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA6
        '
        Me.ButtonA6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA6.ForeColor = System.Drawing.Color.Black
        Me.ButtonA6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA6.Location = New System.Drawing.Point(6, 48)
        Me.ButtonA6.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA6.Name = "ButtonA6"
        Me.ButtonA6.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA6.TabIndex = 15
        Me.ButtonA6.Text = "ねじれ"
        Me.ButtonA6.UseVisualStyleBackColor = False
        '
        'ButtonA5
        '
        Me.ButtonA5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA5.ForeColor = System.Drawing.Color.Black
        Me.ButtonA5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA5.Location = New System.Drawing.Point(6, 27)
        Me.ButtonA5.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA5.Name = "ButtonA5"
        Me.ButtonA5.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA5.TabIndex = 16
        Me.ButtonA5.Text = "回転伝達方向"
        Me.ButtonA5.UseVisualStyleBackColor = False
        '
        'ButtonA7
        '
        Me.ButtonA7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA7.ForeColor = System.Drawing.Color.Black
        Me.ButtonA7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA7.Location = New System.Drawing.Point(6, 69)
        Me.ButtonA7.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA7.Name = "ButtonA7"
        Me.ButtonA7.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA7.TabIndex = 31
        Me.ButtonA7.Text = "右ねじれと回転"
        Me.ButtonA7.UseVisualStyleBackColor = False
        '
        'ButtonA8
        '
        Me.ButtonA8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA8.ForeColor = System.Drawing.Color.Black
        Me.ButtonA8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA8.Location = New System.Drawing.Point(6, 90)
        Me.ButtonA8.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA8.Name = "ButtonA8"
        Me.ButtonA8.Size = New System.Drawing.Size(115, 21)
        Me.ButtonA8.TabIndex = 29
        Me.ButtonA8.Text = "左ねじれと回転"
        Me.ButtonA8.UseVisualStyleBackColor = False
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
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.ButtonA3)
        Me.Panel7.Controls.Add(Me.ButtonA2)
        Me.Panel7.Controls.Add(Me.ButtonA4)
        Me.Panel7.Location = New System.Drawing.Point(8, 33)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(129, 115)
        Me.Panel7.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(4, 2)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 17)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "設定"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA3
        '
        Me.ButtonA3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA3.ForeColor = System.Drawing.Color.Black
        Me.ButtonA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA3.Location = New System.Drawing.Point(6, 43)
        Me.ButtonA3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA3.Name = "ButtonA3"
        Me.ButtonA3.Size = New System.Drawing.Size(115, 31)
        Me.ButtonA3.TabIndex = 15
        Me.ButtonA3.Text = "左右のねじれと歯面   （ウォーム)"
        Me.ButtonA3.UseVisualStyleBackColor = False
        '
        'ButtonA2
        '
        Me.ButtonA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA2.ForeColor = System.Drawing.Color.Black
        Me.ButtonA2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA2.Location = New System.Drawing.Point(6, 22)
        Me.ButtonA2.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA2.Name = "ButtonA2"
        Me.ButtonA2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA2.TabIndex = 16
        Me.ButtonA2.Text = "歯車設定"
        Me.ButtonA2.UseVisualStyleBackColor = False
        '
        'ButtonA4
        '
        Me.ButtonA4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA4.ForeColor = System.Drawing.Color.Black
        Me.ButtonA4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA4.Location = New System.Drawing.Point(6, 74)
        Me.ButtonA4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonA4.Name = "ButtonA4"
        Me.ButtonA4.Size = New System.Drawing.Size(115, 31)
        Me.ButtonA4.TabIndex = 31
        Me.ButtonA4.Text = "左右のねじれと歯面   （ホイール）"
        Me.ButtonA4.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "表示設定"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Panel11)
        Me.Panel4.Controls.Add(Me.PictureBox3)
        Me.Panel4.Controls.Add(Me.TextBox2)
        Me.Panel4.Location = New System.Drawing.Point(2, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1015, 648)
        Me.Panel4.TabIndex = 59
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.ButtonB1)
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Location = New System.Drawing.Point(2, 56)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(147, 554)
        Me.Panel2.TabIndex = 58
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.Label2)
        Me.Panel8.Controls.Add(Me.ButtonB4)
        Me.Panel8.Controls.Add(Me.ButtonB3)
        Me.Panel8.Location = New System.Drawing.Point(8, 88)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(129, 74)
        Me.Panel8.TabIndex = 31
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
        Me.Label2.Text = "詳細"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB4
        '
        Me.ButtonB4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB4.ForeColor = System.Drawing.Color.Black
        Me.ButtonB4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB4.Location = New System.Drawing.Point(6, 19)
        Me.ButtonB4.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB4.Name = "ButtonB4"
        Me.ButtonB4.Size = New System.Drawing.Size(115, 21)
        Me.ButtonB4.TabIndex = 15
        Me.ButtonB4.Text = "変数分割数倍率"
        Me.ButtonB4.UseVisualStyleBackColor = False
        '
        'ButtonB3
        '
        Me.ButtonB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB3.ForeColor = System.Drawing.Color.Black
        Me.ButtonB3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB3.Location = New System.Drawing.Point(6, 40)
        Me.ButtonB3.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonB3.Name = "ButtonB3"
        Me.ButtonB3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB3.TabIndex = 16
        Me.ButtonB3.Text = "変数選択"
        Me.ButtonB3.UseVisualStyleBackColor = False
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
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Label5)
        Me.Panel9.Controls.Add(Me.DisplaySettingsButton)
        Me.Panel9.Location = New System.Drawing.Point(8, 33)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(129, 55)
        Me.Panel9.TabIndex = 30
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
        Me.Label5.Text = "設定"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DisplaySettingsButton
        '
        Me.DisplaySettingsButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DisplaySettingsButton.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.DisplaySettingsButton.ForeColor = System.Drawing.Color.Black
        Me.DisplaySettingsButton.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.DisplaySettingsButton.Location = New System.Drawing.Point(6, 22)
        Me.DisplaySettingsButton.Name = "DisplaySettingsButton"
        Me.DisplaySettingsButton.Size = New System.Drawing.Size(116, 21)
        Me.DisplaySettingsButton.TabIndex = 16
        Me.DisplaySettingsButton.Text = "表示設定"
        Me.DisplaySettingsButton.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Navy
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.ButtonB20)
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Location = New System.Drawing.Point(3, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(999, 47)
        Me.Panel11.TabIndex = 57
        '
        'ButtonB20
        '
        Me.ButtonB20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonB20.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonB20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB20.Location = New System.Drawing.Point(869, 4)
        Me.ButtonB20.Name = "ButtonB20"
        Me.ButtonB20.Size = New System.Drawing.Size(120, 27)
        Me.ButtonB20.TabIndex = 16
        Me.ButtonB20.Text = "Back　表示設定へ"
        Me.ButtonB20.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Navy
        Me.Label4.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(4, 2)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(276, 43)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "表示設定"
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
        '設定取説
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1023, 646)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "設定取説"
        Me.Text = "設定取説"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ButtonA20 As Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ButtonA1 As Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButtonA3 As Button
    Friend WithEvents ButtonA4 As Button
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel11 As Panel
    Friend WithEvents ButtonB20 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents ButtonA2 As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents ButtonA6 As Button
    Friend WithEvents ButtonA5 As Button
    Friend WithEvents ButtonA7 As Button
    Friend WithEvents ButtonA8 As Button
    Friend WithEvents ButtonA10 As Button
    Friend WithEvents ButtonA9 As Button
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents ButtonB4 As Button
    Friend WithEvents ButtonB3 As Button
    Friend WithEvents ButtonB1 As Button
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents DisplaySettingsButton As Button
End Class
