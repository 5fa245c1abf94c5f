<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 図取説
    Inherits System.Windows.Forms.Form

    Private Shared _instance As 図取説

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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonA2 = New System.Windows.Forms.Button()
        Me.ButtonA1 = New System.Windows.Forms.Button()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ButtonA3 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ButtonAK = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ButtonB2 = New System.Windows.Forms.Button()
        Me.ButtonB1 = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ButtonB3 = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.ButtonBK = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ButtonC2 = New System.Windows.Forms.Button()
        Me.ButtonC1 = New System.Windows.Forms.Button()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ButtonC3 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.ButtonCK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ButtonD2 = New System.Windows.Forms.Button()
        Me.ButtonD1 = New System.Windows.Forms.Button()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ButtonD3 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.ButtonDK = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ButtonE2 = New System.Windows.Forms.Button()
        Me.ButtonE1 = New System.Windows.Forms.Button()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ButtonE3 = New System.Windows.Forms.Button()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.ButtonEK = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ButtonF2 = New System.Windows.Forms.Button()
        Me.ButtonF1 = New System.Windows.Forms.Button()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ButtonF3 = New System.Windows.Forms.Button()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.ButtonFK = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel35.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.Panel36.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.Location = New System.Drawing.Point(1, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1021, 644)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel6)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "解析図"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Panel9)
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.PictureBox3)
        Me.Panel6.Controls.Add(Me.TextBox3)
        Me.Panel6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel6.Location = New System.Drawing.Point(2, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1015, 648)
        Me.Panel6.TabIndex = 60
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel9.Controls.Add(Me.Panel24)
        Me.Panel9.Controls.Add(Me.ButtonA1)
        Me.Panel9.Controls.Add(Me.Panel25)
        Me.Panel9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel9.Location = New System.Drawing.Point(3, 55)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(147, 554)
        Me.Panel9.TabIndex = 68
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.Label6)
        Me.Panel24.Controls.Add(Me.ButtonA2)
        Me.Panel24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel24.Location = New System.Drawing.Point(8, 35)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(129, 50)
        Me.Panel24.TabIndex = 31
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(4, 0)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 17)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "詳細設定"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA2
        '
        Me.ButtonA2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonA2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA2.ForeColor = System.Drawing.Color.Black
        Me.ButtonA2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA2.Location = New System.Drawing.Point(6, 20)
        Me.ButtonA2.Name = "ButtonA2"
        Me.ButtonA2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA2.TabIndex = 16
        Me.ButtonA2.Text = "詳細設定"
        Me.ButtonA2.UseVisualStyleBackColor = False
        '
        'ButtonA1
        '
        Me.ButtonA1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonA1.Cursor = System.Windows.Forms.Cursors.Default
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
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel25.Controls.Add(Me.Label16)
        Me.Panel25.Controls.Add(Me.ButtonA3)
        Me.Panel25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel25.Location = New System.Drawing.Point(8, 86)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(129, 51)
        Me.Panel25.TabIndex = 30
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(4, 2)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 17)
        Me.Label16.TabIndex = 42
        Me.Label16.Text = "図"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonA3
        '
        Me.ButtonA3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonA3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonA3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonA3.ForeColor = System.Drawing.Color.Black
        Me.ButtonA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonA3.Location = New System.Drawing.Point(7, 22)
        Me.ButtonA3.Name = "ButtonA3"
        Me.ButtonA3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonA3.TabIndex = 16
        Me.ButtonA3.Text = "解析図"
        Me.ButtonA3.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Navy
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.ButtonAK)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel7.Location = New System.Drawing.Point(3, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(999, 47)
        Me.Panel7.TabIndex = 57
        '
        'ButtonAK
        '
        Me.ButtonAK.BackColor = System.Drawing.Color.Navy
        Me.ButtonAK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonAK.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAK.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonAK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonAK.Location = New System.Drawing.Point(879, 4)
        Me.ButtonAK.Name = "ButtonAK"
        Me.ButtonAK.Size = New System.Drawing.Size(110, 27)
        Me.ButtonAK.TabIndex = 16
        Me.ButtonAK.Text = "Back　解析図へ"
        Me.ButtonAK.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Navy
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(4, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(276, 43)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "解析図"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox3.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox3.TabIndex = 55
        Me.PictureBox3.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.AllowDrop = True
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox3.Location = New System.Drawing.Point(156, 55)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox3.Size = New System.Drawing.Size(422, 557)
        Me.TextBox3.TabIndex = 54
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel10)
        Me.TabPage2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage2.TabIndex = 5
        Me.TabPage2.Text = "解析図Ｓ"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Panel2)
        Me.Panel10.Controls.Add(Me.Panel11)
        Me.Panel10.Controls.Add(Me.PictureBox4)
        Me.Panel10.Controls.Add(Me.TextBox4)
        Me.Panel10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1015, 648)
        Me.Panel10.TabIndex = 60
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.ButtonB1)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel2.Location = New System.Drawing.Point(3, 55)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(147, 554)
        Me.Panel2.TabIndex = 69
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.ButtonB2)
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel5.Location = New System.Drawing.Point(8, 35)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(129, 50)
        Me.Panel5.TabIndex = 31
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(4, 0)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 17)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "詳細設定"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB2
        '
        Me.ButtonB2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonB2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB2.ForeColor = System.Drawing.Color.Black
        Me.ButtonB2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB2.Location = New System.Drawing.Point(6, 20)
        Me.ButtonB2.Name = "ButtonB2"
        Me.ButtonB2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB2.TabIndex = 16
        Me.ButtonB2.Text = "詳細設定"
        Me.ButtonB2.UseVisualStyleBackColor = False
        '
        'ButtonB1
        '
        Me.ButtonB1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonB1.Cursor = System.Windows.Forms.Cursors.Default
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
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel12.Controls.Add(Me.Label8)
        Me.Panel12.Controls.Add(Me.ButtonB3)
        Me.Panel12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel12.Location = New System.Drawing.Point(8, 86)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(129, 51)
        Me.Panel12.TabIndex = 30
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(4, 2)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 17)
        Me.Label8.TabIndex = 42
        Me.Label8.Text = "図"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonB3
        '
        Me.ButtonB3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonB3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonB3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonB3.ForeColor = System.Drawing.Color.Black
        Me.ButtonB3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonB3.Location = New System.Drawing.Point(7, 22)
        Me.ButtonB3.Name = "ButtonB3"
        Me.ButtonB3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonB3.TabIndex = 16
        Me.ButtonB3.Text = "解析図Ｓ"
        Me.ButtonB3.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Navy
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.ButtonBK)
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel11.Location = New System.Drawing.Point(3, 2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(999, 47)
        Me.Panel11.TabIndex = 57
        '
        'ButtonBK
        '
        Me.ButtonBK.BackColor = System.Drawing.Color.Navy
        Me.ButtonBK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonBK.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonBK.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonBK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonBK.Location = New System.Drawing.Point(884, 4)
        Me.ButtonBK.Name = "ButtonBK"
        Me.ButtonBK.Size = New System.Drawing.Size(105, 27)
        Me.ButtonBK.TabIndex = 16
        Me.ButtonBK.Text = "Back　解析図へ"
        Me.ButtonBK.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Navy
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(4, 0)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(276, 43)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "解析図Ｓ"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox4.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox4.TabIndex = 55
        Me.PictureBox4.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.AllowDrop = True
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox4.Location = New System.Drawing.Point(156, 55)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox4.Size = New System.Drawing.Size(422, 557)
        Me.TextBox4.TabIndex = 54
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "解析図Ｂ"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Panel15)
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel3.Location = New System.Drawing.Point(2, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1015, 648)
        Me.Panel3.TabIndex = 60
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.Panel16)
        Me.Panel15.Controls.Add(Me.ButtonC1)
        Me.Panel15.Controls.Add(Me.Panel17)
        Me.Panel15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel15.Location = New System.Drawing.Point(3, 55)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(147, 554)
        Me.Panel15.TabIndex = 69
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel16.Controls.Add(Me.Label10)
        Me.Panel16.Controls.Add(Me.ButtonC2)
        Me.Panel16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel16.Location = New System.Drawing.Point(8, 35)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(129, 50)
        Me.Panel16.TabIndex = 31
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(4, 0)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 17)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "詳細設定"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC2
        '
        Me.ButtonC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonC2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC2.ForeColor = System.Drawing.Color.Black
        Me.ButtonC2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC2.Location = New System.Drawing.Point(6, 20)
        Me.ButtonC2.Name = "ButtonC2"
        Me.ButtonC2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC2.TabIndex = 16
        Me.ButtonC2.Text = "詳細設定"
        Me.ButtonC2.UseVisualStyleBackColor = False
        '
        'ButtonC1
        '
        Me.ButtonC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonC1.Cursor = System.Windows.Forms.Cursors.Default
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
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel17.Controls.Add(Me.Label11)
        Me.Panel17.Controls.Add(Me.ButtonC3)
        Me.Panel17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel17.Location = New System.Drawing.Point(8, 86)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(129, 51)
        Me.Panel17.TabIndex = 30
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(4, 2)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 17)
        Me.Label11.TabIndex = 42
        Me.Label11.Text = "図"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonC3
        '
        Me.ButtonC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonC3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonC3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonC3.ForeColor = System.Drawing.Color.Black
        Me.ButtonC3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonC3.Location = New System.Drawing.Point(7, 22)
        Me.ButtonC3.Name = "ButtonC3"
        Me.ButtonC3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonC3.TabIndex = 16
        Me.ButtonC3.Text = "解析図Ｂ"
        Me.ButtonC3.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Navy
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.ButtonCK)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel4.Location = New System.Drawing.Point(3, 2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(999, 47)
        Me.Panel4.TabIndex = 57
        '
        'ButtonCK
        '
        Me.ButtonCK.BackColor = System.Drawing.Color.Navy
        Me.ButtonCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonCK.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonCK.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonCK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonCK.Location = New System.Drawing.Point(880, 4)
        Me.ButtonCK.Name = "ButtonCK"
        Me.ButtonCK.Size = New System.Drawing.Size(109, 27)
        Me.ButtonCK.TabIndex = 16
        Me.ButtonCK.Text = "Back　解析図へ"
        Me.ButtonCK.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Navy
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(4, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(276, 43)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "解析図Ｂ"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox1.TabIndex = 55
        Me.PictureBox1.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.AllowDrop = True
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox2.Location = New System.Drawing.Point(156, 55)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(422, 557)
        Me.TextBox2.TabIndex = 54
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel1)
        Me.TabPage4.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "解析図１"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Panel18)
        Me.Panel1.Controls.Add(Me.Panel8)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1015, 648)
        Me.Panel1.TabIndex = 59
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Controls.Add(Me.Panel19)
        Me.Panel18.Controls.Add(Me.ButtonD1)
        Me.Panel18.Controls.Add(Me.Panel22)
        Me.Panel18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel18.Location = New System.Drawing.Point(3, 55)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(147, 554)
        Me.Panel18.TabIndex = 69
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel19.Controls.Add(Me.Label12)
        Me.Panel19.Controls.Add(Me.ButtonD2)
        Me.Panel19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel19.Location = New System.Drawing.Point(8, 35)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(129, 50)
        Me.Panel19.TabIndex = 31
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(4, 0)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 17)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "詳細設定"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD2
        '
        Me.ButtonD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonD2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD2.ForeColor = System.Drawing.Color.Black
        Me.ButtonD2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD2.Location = New System.Drawing.Point(6, 20)
        Me.ButtonD2.Name = "ButtonD2"
        Me.ButtonD2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD2.TabIndex = 16
        Me.ButtonD2.Text = "詳細設定"
        Me.ButtonD2.UseVisualStyleBackColor = False
        '
        'ButtonD1
        '
        Me.ButtonD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonD1.Cursor = System.Windows.Forms.Cursors.Default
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
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel22.Controls.Add(Me.Label13)
        Me.Panel22.Controls.Add(Me.ButtonD3)
        Me.Panel22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel22.Location = New System.Drawing.Point(8, 86)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(129, 51)
        Me.Panel22.TabIndex = 30
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(4, 2)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 17)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "図"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonD3
        '
        Me.ButtonD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonD3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonD3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonD3.ForeColor = System.Drawing.Color.Black
        Me.ButtonD3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonD3.Location = New System.Drawing.Point(7, 22)
        Me.ButtonD3.Name = "ButtonD3"
        Me.ButtonD3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonD3.TabIndex = 16
        Me.ButtonD3.Text = "ウォーム図"
        Me.ButtonD3.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Navy
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.ButtonDK)
        Me.Panel8.Controls.Add(Me.Label3)
        Me.Panel8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel8.Location = New System.Drawing.Point(3, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(999, 47)
        Me.Panel8.TabIndex = 57
        '
        'ButtonDK
        '
        Me.ButtonDK.BackColor = System.Drawing.Color.Navy
        Me.ButtonDK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDK.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonDK.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonDK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonDK.Location = New System.Drawing.Point(885, 4)
        Me.ButtonDK.Name = "ButtonDK"
        Me.ButtonDK.Size = New System.Drawing.Size(104, 27)
        Me.ButtonDK.TabIndex = 16
        Me.ButtonDK.Text = "Back　解析図へ"
        Me.ButtonDK.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Navy
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(4, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(276, 43)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "解析図１"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox2.TabIndex = 55
        Me.PictureBox2.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.AllowDrop = True
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox1.Location = New System.Drawing.Point(156, 55)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(422, 557)
        Me.TextBox1.TabIndex = 54
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel13)
        Me.TabPage5.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage5.TabIndex = 6
        Me.TabPage5.Text = "解析図２"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel13.Controls.Add(Me.Panel23)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.PictureBox5)
        Me.Panel13.Controls.Add(Me.TextBox5)
        Me.Panel13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel13.Location = New System.Drawing.Point(2, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1015, 648)
        Me.Panel13.TabIndex = 60
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel23.Controls.Add(Me.Panel26)
        Me.Panel23.Controls.Add(Me.ButtonE1)
        Me.Panel23.Controls.Add(Me.Panel27)
        Me.Panel23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel23.Location = New System.Drawing.Point(3, 55)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(147, 554)
        Me.Panel23.TabIndex = 69
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Controls.Add(Me.Label14)
        Me.Panel26.Controls.Add(Me.ButtonE2)
        Me.Panel26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel26.Location = New System.Drawing.Point(8, 35)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(129, 50)
        Me.Panel26.TabIndex = 31
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(4, 0)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 17)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "詳細設定"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE2
        '
        Me.ButtonE2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE2.ForeColor = System.Drawing.Color.Black
        Me.ButtonE2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE2.Location = New System.Drawing.Point(6, 20)
        Me.ButtonE2.Name = "ButtonE2"
        Me.ButtonE2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE2.TabIndex = 16
        Me.ButtonE2.Text = "詳細設定"
        Me.ButtonE2.UseVisualStyleBackColor = False
        '
        'ButtonE1
        '
        Me.ButtonE1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonE1.Cursor = System.Windows.Forms.Cursors.Default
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
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel27.Controls.Add(Me.Label15)
        Me.Panel27.Controls.Add(Me.ButtonE3)
        Me.Panel27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel27.Location = New System.Drawing.Point(8, 86)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(129, 51)
        Me.Panel27.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(4, 2)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 17)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "図"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonE3
        '
        Me.ButtonE3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonE3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonE3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonE3.ForeColor = System.Drawing.Color.Black
        Me.ButtonE3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonE3.Location = New System.Drawing.Point(7, 22)
        Me.ButtonE3.Name = "ButtonE3"
        Me.ButtonE3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonE3.TabIndex = 16
        Me.ButtonE3.Text = "ホイール図"
        Me.ButtonE3.UseVisualStyleBackColor = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Navy
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Controls.Add(Me.ButtonEK)
        Me.Panel14.Controls.Add(Me.Label5)
        Me.Panel14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel14.Location = New System.Drawing.Point(3, 2)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(999, 47)
        Me.Panel14.TabIndex = 57
        '
        'ButtonEK
        '
        Me.ButtonEK.BackColor = System.Drawing.Color.Navy
        Me.ButtonEK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonEK.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonEK.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonEK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonEK.Location = New System.Drawing.Point(877, 4)
        Me.ButtonEK.Name = "ButtonEK"
        Me.ButtonEK.Size = New System.Drawing.Size(112, 27)
        Me.ButtonEK.TabIndex = 16
        Me.ButtonEK.Text = "Back　解析図へ"
        Me.ButtonEK.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Navy
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(4, 0)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(276, 43)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "解析図２"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox5.TabIndex = 55
        Me.PictureBox5.TabStop = False
        '
        'TextBox5
        '
        Me.TextBox5.AllowDrop = True
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox5.Location = New System.Drawing.Point(156, 55)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox5.Size = New System.Drawing.Size(422, 557)
        Me.TextBox5.TabIndex = 54
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel20)
        Me.TabPage6.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage6.TabIndex = 7
        Me.TabPage6.Text = "特性図"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Panel28)
        Me.Panel20.Controls.Add(Me.Panel21)
        Me.Panel20.Controls.Add(Me.PictureBox6)
        Me.Panel20.Controls.Add(Me.TextBox6)
        Me.Panel20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(1015, 648)
        Me.Panel20.TabIndex = 61
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel28.Controls.Add(Me.Panel29)
        Me.Panel28.Controls.Add(Me.ButtonF1)
        Me.Panel28.Controls.Add(Me.Panel30)
        Me.Panel28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel28.Location = New System.Drawing.Point(3, 55)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(147, 554)
        Me.Panel28.TabIndex = 69
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Controls.Add(Me.Label17)
        Me.Panel29.Controls.Add(Me.ButtonF2)
        Me.Panel29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel29.Location = New System.Drawing.Point(8, 35)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(129, 50)
        Me.Panel29.TabIndex = 31
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(4, 0)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 17)
        Me.Label17.TabIndex = 42
        Me.Label17.Text = "詳細設定"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonF2
        '
        Me.ButtonF2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonF2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonF2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonF2.ForeColor = System.Drawing.Color.Black
        Me.ButtonF2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonF2.Location = New System.Drawing.Point(6, 20)
        Me.ButtonF2.Name = "ButtonF2"
        Me.ButtonF2.Size = New System.Drawing.Size(116, 21)
        Me.ButtonF2.TabIndex = 16
        Me.ButtonF2.Text = "詳細設定"
        Me.ButtonF2.UseVisualStyleBackColor = False
        '
        'ButtonF1
        '
        Me.ButtonF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ButtonF1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonF1.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ButtonF1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ButtonF1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonF1.Location = New System.Drawing.Point(8, 3)
        Me.ButtonF1.Name = "ButtonF1"
        Me.ButtonF1.Size = New System.Drawing.Size(129, 24)
        Me.ButtonF1.TabIndex = 26
        Me.ButtonF1.Text = "概要"
        Me.ButtonF1.UseVisualStyleBackColor = False
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Label18)
        Me.Panel30.Controls.Add(Me.ButtonF3)
        Me.Panel30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel30.Location = New System.Drawing.Point(8, 86)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(129, 51)
        Me.Panel30.TabIndex = 30
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(4, 2)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 17)
        Me.Label18.TabIndex = 42
        Me.Label18.Text = "図"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonF3
        '
        Me.ButtonF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ButtonF3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonF3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.ButtonF3.ForeColor = System.Drawing.Color.Black
        Me.ButtonF3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonF3.Location = New System.Drawing.Point(7, 22)
        Me.ButtonF3.Name = "ButtonF3"
        Me.ButtonF3.Size = New System.Drawing.Size(116, 21)
        Me.ButtonF3.TabIndex = 16
        Me.ButtonF3.Text = "特性図"
        Me.ButtonF3.UseVisualStyleBackColor = False
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Navy
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel21.Controls.Add(Me.ButtonFK)
        Me.Panel21.Controls.Add(Me.Label9)
        Me.Panel21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel21.Location = New System.Drawing.Point(3, 2)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(999, 47)
        Me.Panel21.TabIndex = 57
        '
        'ButtonFK
        '
        Me.ButtonFK.BackColor = System.Drawing.Color.Navy
        Me.ButtonFK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonFK.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonFK.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonFK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonFK.Location = New System.Drawing.Point(877, 4)
        Me.ButtonFK.Name = "ButtonFK"
        Me.ButtonFK.Size = New System.Drawing.Size(112, 27)
        Me.ButtonFK.TabIndex = 16
        Me.ButtonFK.Text = "Back　特性図へ"
        Me.ButtonFK.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Navy
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Yellow
        Me.Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label9.Location = New System.Drawing.Point(4, 0)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(276, 43)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "特性図"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox6.TabIndex = 55
        Me.PictureBox6.TabStop = False
        '
        'TextBox6
        '
        Me.TextBox6.AllowDrop = True
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox6.Location = New System.Drawing.Point(156, 55)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox6.Size = New System.Drawing.Size(422, 557)
        Me.TextBox6.TabIndex = 54
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel31)
        Me.TabPage7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage7.TabIndex = 8
        Me.TabPage7.Text = "動画図"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel31.Controls.Add(Me.Panel32)
        Me.Panel31.Controls.Add(Me.Panel35)
        Me.Panel31.Controls.Add(Me.PictureBox7)
        Me.Panel31.Controls.Add(Me.TextBox7)
        Me.Panel31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel31.Location = New System.Drawing.Point(0, 0)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(1015, 648)
        Me.Panel31.TabIndex = 61
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Controls.Add(Me.Panel33)
        Me.Panel32.Controls.Add(Me.Button2)
        Me.Panel32.Controls.Add(Me.Panel34)
        Me.Panel32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel32.Location = New System.Drawing.Point(3, 55)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(147, 554)
        Me.Panel32.TabIndex = 68
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel33.Controls.Add(Me.Label19)
        Me.Panel33.Controls.Add(Me.Button1)
        Me.Panel33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel33.Location = New System.Drawing.Point(8, 35)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(129, 50)
        Me.Panel33.TabIndex = 31
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(4, 0)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 17)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "詳細設定"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(6, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(116, 21)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "詳細設定"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(8, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 24)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "概要"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.Label20)
        Me.Panel34.Controls.Add(Me.Button3)
        Me.Panel34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel34.Location = New System.Drawing.Point(8, 86)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(129, 51)
        Me.Panel34.TabIndex = 30
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(4, 2)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 17)
        Me.Label20.TabIndex = 42
        Me.Label20.Text = "図"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(7, 22)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(116, 21)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "動画図"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Navy
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel35.Controls.Add(Me.Button4)
        Me.Panel35.Controls.Add(Me.Label21)
        Me.Panel35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel35.Location = New System.Drawing.Point(3, 2)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(999, 47)
        Me.Panel35.TabIndex = 57
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Navy
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Yellow
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(879, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(110, 27)
        Me.Button4.TabIndex = 16
        Me.Button4.Text = "Back　動画図へ"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Navy
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Yellow
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(4, 0)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(276, 43)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "動画図"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox7.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox7.TabIndex = 55
        Me.PictureBox7.TabStop = False
        '
        'TextBox7
        '
        Me.TextBox7.AllowDrop = True
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox7.Location = New System.Drawing.Point(156, 55)
        Me.TextBox7.Multiline = True
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox7.Size = New System.Drawing.Size(422, 557)
        Me.TextBox7.TabIndex = 54
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel36)
        Me.TabPage8.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1013, 618)
        Me.TabPage8.TabIndex = 9
        Me.TabPage8.Text = "立体図"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel36.Controls.Add(Me.Panel37)
        Me.Panel36.Controls.Add(Me.Panel40)
        Me.Panel36.Controls.Add(Me.PictureBox8)
        Me.Panel36.Controls.Add(Me.TextBox8)
        Me.Panel36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel36.Location = New System.Drawing.Point(0, 0)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(1015, 648)
        Me.Panel36.TabIndex = 61
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.Button6)
        Me.Panel37.Controls.Add(Me.Panel39)
        Me.Panel37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel37.Location = New System.Drawing.Point(3, 55)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(147, 554)
        Me.Panel37.TabIndex = 68
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(8, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(129, 24)
        Me.Button6.TabIndex = 26
        Me.Button6.Text = "概要"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel39.Controls.Add(Me.Label23)
        Me.Panel39.Controls.Add(Me.Button7)
        Me.Panel39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel39.Location = New System.Drawing.Point(8, 33)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(129, 51)
        Me.Panel39.TabIndex = 30
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(4, 2)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 17)
        Me.Label23.TabIndex = 42
        Me.Label23.Text = "図"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button7.Location = New System.Drawing.Point(7, 22)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(116, 21)
        Me.Button7.TabIndex = 16
        Me.Button7.Text = "立体図"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Navy
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.Button8)
        Me.Panel40.Controls.Add(Me.Label24)
        Me.Panel40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel40.Location = New System.Drawing.Point(3, 2)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(999, 47)
        Me.Panel40.TabIndex = 57
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Navy
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Yellow
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(879, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(110, 27)
        Me.Button8.TabIndex = 16
        Me.Button8.Text = "Back　立体図へ"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Navy
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(4, 0)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(276, 43)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "立体図"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox8.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox8.TabIndex = 55
        Me.PictureBox8.TabStop = False
        '
        'TextBox8
        '
        Me.TextBox8.AllowDrop = True
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox8.Location = New System.Drawing.Point(156, 55)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox8.Size = New System.Drawing.Size(422, 557)
        Me.TextBox8.TabIndex = 54
        '
        '図取説
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1023, 646)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "図取説"
        Me.Text = "図取説"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel35.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        Me.Panel36.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
