Partial Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計基本諸元設計))
        '
        'TabPage5
        '
        Me.TabPage5.Size = New System.Drawing.Size(1011, 688)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "設計方法"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel30.Controls.Add(Me.Panel47)
        Me.Panel30.Controls.Add(Me.Panel31)
        Me.Panel30.Controls.Add(Me.PictureBox2)
        Me.Panel30.Controls.Add(Me.TextBox45)
        Me.Panel30.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel30.Location = New System.Drawing.Point(0, 0)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(1015, 648)
        Me.Panel30.TabIndex = 60
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel47.Controls.Add(Me.Panel55)
        Me.Panel47.Controls.Add(Me.Panel50)
        Me.Panel47.Controls.Add(Me.Button29)
        Me.Panel47.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel47.Location = New System.Drawing.Point(3, 55)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(147, 557)
        Me.Panel47.TabIndex = 62
        '
        'Panel55
        '
        Me.Panel55.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel55.Controls.Add(Me.Button35)
        Me.Panel55.Controls.Add(Me.Button34)
        Me.Panel55.Controls.Add(Me.Button33)
        Me.Panel55.Controls.Add(Me.Button32)
        Me.Panel55.Controls.Add(Me.Button21)
        Me.Panel55.Controls.Add(Me.Label120)
        Me.Panel55.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel55.Location = New System.Drawing.Point(8, 131)
        Me.Panel55.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(129, 135)
        Me.Panel55.TabIndex = 33
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button35.ForeColor = System.Drawing.Color.Black
        Me.Button35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button35.Location = New System.Drawing.Point(6, 106)
        Me.Button35.Margin = New System.Windows.Forms.Padding(0)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(116, 21)
        Me.Button35.TabIndex = 59
        Me.Button35.Text = "既存歯車使用法"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button34.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button34.ForeColor = System.Drawing.Color.Black
        Me.Button34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button34.Location = New System.Drawing.Point(6, 85)
        Me.Button34.Margin = New System.Windows.Forms.Padding(0)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(116, 21)
        Me.Button34.TabIndex = 58
        Me.Button34.Text = "バランス設計法"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button33.ForeColor = System.Drawing.Color.Black
        Me.Button33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button33.Location = New System.Drawing.Point(6, 64)
        Me.Button33.Margin = New System.Windows.Forms.Padding(0)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(116, 21)
        Me.Button33.TabIndex = 57
        Me.Button33.Text = "スケーリング法"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button32.ForeColor = System.Drawing.Color.Black
        Me.Button32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button32.Location = New System.Drawing.Point(6, 43)
        Me.Button32.Margin = New System.Windows.Forms.Padding(0)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(116, 21)
        Me.Button32.TabIndex = 56
        Me.Button32.Text = "諸元性質利用法"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button21.ForeColor = System.Drawing.Color.Black
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(6, 22)
        Me.Button21.Margin = New System.Windows.Forms.Padding(0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(116, 21)
        Me.Button21.TabIndex = 55
        Me.Button21.Text = "一般的方法"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label120.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label120.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label120.ForeColor = System.Drawing.Color.Black
        Me.Label120.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label120.Location = New System.Drawing.Point(4, 2)
        Me.Label120.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(100, 17)
        Me.Label120.TabIndex = 42
        Me.Label120.Text = "設計法Ⅱ"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel50
        '
        Me.Panel50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel50.Controls.Add(Me.Label123)
        Me.Panel50.Controls.Add(Me.Button25)
        Me.Panel50.Controls.Add(Me.Button28)
        Me.Panel50.Controls.Add(Me.Button27)
        Me.Panel50.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel50.Location = New System.Drawing.Point(8, 33)
        Me.Panel50.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(129, 98)
        Me.Panel50.TabIndex = 32
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label123.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label123.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label123.ForeColor = System.Drawing.Color.Black
        Me.Label123.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label123.Location = New System.Drawing.Point(4, 2)
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(100, 17)
        Me.Label123.TabIndex = 42
        Me.Label123.Text = "設計法Ⅰ"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button25.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button25.ForeColor = System.Drawing.Color.Black
        Me.Button25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button25.Location = New System.Drawing.Point(6, 66)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(116, 21)
        Me.Button25.TabIndex = 54
        Me.Button25.Text = "条数設計法３"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button28.ForeColor = System.Drawing.Color.Black
        Me.Button28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button28.Location = New System.Drawing.Point(6, 24)
        Me.Button28.Margin = New System.Windows.Forms.Padding(0)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(116, 21)
        Me.Button28.TabIndex = 53
        Me.Button28.Text = "条数設計法１"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        Me.Button27.ForeColor = System.Drawing.Color.Black
        Me.Button27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button27.Location = New System.Drawing.Point(6, 45)
        Me.Button27.Margin = New System.Windows.Forms.Padding(0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(116, 21)
        Me.Button27.TabIndex = 53
        Me.Button27.Text = "条数設計法２"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button29.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button29.Location = New System.Drawing.Point(8, 3)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(129, 24)
        Me.Button29.TabIndex = 26
        Me.Button29.Text = "概要"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Blue
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel31.Controls.Add(Me.ButtonAS)
        Me.Panel31.Controls.Add(Me.Label124)
        Me.Panel31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel31.Location = New System.Drawing.Point(3, 2)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(999, 47)
        Me.Panel31.TabIndex = 57
        '
        'ButtonAS
        '
        Me.ButtonAS.BackColor = System.Drawing.Color.Navy
        Me.ButtonAS.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ButtonAS.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonAS.ForeColor = System.Drawing.Color.Yellow
        Me.ButtonAS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ButtonAS.Location = New System.Drawing.Point(889, 4)
        Me.ButtonAS.Name = "ButtonAS"
        Me.ButtonAS.Size = New System.Drawing.Size(100, 27)
        Me.ButtonAS.TabIndex = 16
        Me.ButtonAS.Text = "Back　ホームへ"
        Me.ButtonAS.UseVisualStyleBackColor = False
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.Blue
        Me.Label124.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label124.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label124.ForeColor = System.Drawing.Color.Yellow
        Me.Label124.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label124.Location = New System.Drawing.Point(4, 0)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(276, 43)
        Me.Label124.TabIndex = 6
        Me.Label124.Text = "設計"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox2.Location = New System.Drawing.Point(580, 55)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(422, 557)
        Me.PictureBox2.TabIndex = 55
        Me.PictureBox2.TabStop = False
        '
        'TextBox45
        '
        Me.TextBox45.AllowDrop = True
        Me.TextBox45.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox45.Location = New System.Drawing.Point(156, 55)
        Me.TextBox45.Multiline = True
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox45.Size = New System.Drawing.Size(422, 557)
        Me.TextBox45.TabIndex = 54
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel11)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1011, 688)
        Me.TabPage3.TabIndex = 7
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel11.Controls.Add(Me.Label114)
        Me.Panel11.Controls.Add(Me.Panel20)
        Me.Panel11.Controls.Add(Me.Label32)
        Me.Panel11.Controls.Add(Me.TextBox34)
        Me.Panel11.Controls.Add(Me.Label112)
        Me.Panel11.Controls.Add(Me.Label113)
        Me.Panel11.Controls.Add(Me.Label111)
        Me.Panel11.Controls.Add(Me.Panel14)
        Me.Panel11.Controls.Add(Me.TextBox31)
        Me.Panel11.Controls.Add(Me.Label103)
        Me.Panel11.Controls.Add(Me.TextBox33)
        Me.Panel11.Controls.Add(Me.TextBox47)
        Me.Panel11.Controls.Add(Me.Panel15)
        Me.Panel11.Controls.Add(Me.TextBox32)
        Me.Panel11.Controls.Add(Me.Label83)
        Me.Panel11.Controls.Add(Me.Label106)
        Me.Panel11.Controls.Add(Me.Label100)
        Me.Panel11.Controls.Add(Me.Label84)
        Me.Panel11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel11.Location = New System.Drawing.Point(0, 2)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1139, 761)
        Me.Panel11.TabIndex = 94
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Navy
        Me.Label114.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label114.Enabled = False
        Me.Label114.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label114.Location = New System.Drawing.Point(828, 80)
        Me.Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(95, 19)
        Me.Label114.TabIndex = 104
        Me.Label114.Text = "*ハイポイド40"
        Me.Label114.Visible = False
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Navy
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel20.Controls.Add(Me.Label105)
        Me.Panel20.Controls.Add(Me.Button17)
        Me.Panel20.Controls.Add(Me.Button15)
        Me.Panel20.Controls.Add(Me.Label108)
        Me.Panel20.Controls.Add(Me.Label107)
        Me.Panel20.Controls.Add(Me.Label110)
        Me.Panel20.Controls.Add(Me.Label109)
        Me.Panel20.Controls.Add(Me.Label24)
        Me.Panel20.Controls.Add(Me.Label33)
        Me.Panel20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel20.Enabled = False
        Me.Panel20.Location = New System.Drawing.Point(22, 73)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(339, 89)
        Me.Panel20.TabIndex = 97
        Me.Panel20.Visible = False
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Navy
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label105.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Yellow
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(225, 38)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(111, 27)
        Me.Label105.TabIndex = 35
        Me.Label105.Text = "●回転比の整数化    ●モジュールの標準化"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button17.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Olive
        Me.Button17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button17.Location = New System.Drawing.Point(22, 60)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(140, 23)
        Me.Button17.TabIndex = 40
        Me.Button17.Text = " 評価（外径設計へ）"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Olive
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(210, 60)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(140, 23)
        Me.Button15.TabIndex = 36
        Me.Button15.Text = " 評価（各種設計１へ）"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Navy
        Me.Label108.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label108.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Yellow
        Me.Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label108.Location = New System.Drawing.Point(179, 65)
        Me.Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(35, 19)
        Me.Label108.TabIndex = 42
        Me.Label108.Text = " (６)"
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Navy
        Me.Label107.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label107.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Yellow
        Me.Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label107.Location = New System.Drawing.Point(-4, 64)
        Me.Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(35, 19)
        Me.Label107.TabIndex = 41
        Me.Label107.Text = " (３)"
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Navy
        Me.Label110.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label110.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Yellow
        Me.Label110.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label110.Location = New System.Drawing.Point(177, 7)
        Me.Label110.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(160, 17)
        Me.Label110.TabIndex = 38
        Me.Label110.Text = " (４)　歯直角モジュール計算"
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Navy
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label109.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Yellow
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(-4, 23)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(160, 41)
        Me.Label109.TabIndex = 37
        Me.Label109.Text = " (２)　設計基準面または設計　　　　 基準点入力および他方　 　 　　" & _
            "計算"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Navy
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Yellow
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(-4, 5)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(159, 19)
        Me.Label24.TabIndex = 31
        Me.Label24.Text = " (１)　軸間距離，回転比入力"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Navy
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Yellow
        Me.Label33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label33.Location = New System.Drawing.Point(179, 23)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(62, 19)
        Me.Label33.TabIndex = 34
        Me.Label33.Text = " (５)　微調"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label32.Enabled = False
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label32.Location = New System.Drawing.Point(946, 80)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(48, 16)
        Me.Label32.TabIndex = 99
        Me.Label32.Text = "*歯数１"
        Me.Label32.Visible = False
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox34.Enabled = False
        Me.TextBox34.Location = New System.Drawing.Point(879, 98)
        Me.TextBox34.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(44, 19)
        Me.TextBox34.TabIndex = 100
        Me.TextBox34.Text = "20"
        Me.TextBox34.Visible = False
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Navy
        Me.Label112.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label112.Enabled = False
        Me.Label112.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(757, 95)
        Me.Label112.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(51, 19)
        Me.Label112.TabIndex = 101
        Me.Label112.Text = "左歯面Ｌ"
        Me.Label112.Visible = False
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Navy
        Me.Label113.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label113.Enabled = False
        Me.Label113.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label113.Location = New System.Drawing.Point(757, 80)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(51, 19)
        Me.Label113.TabIndex = 103
        Me.Label113.Text = "右歯面Ｒ"
        Me.Label113.Visible = False
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Navy
        Me.Label111.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label111.Enabled = False
        Me.Label111.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label111.Location = New System.Drawing.Point(828, 98)
        Me.Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(47, 19)
        Me.Label111.TabIndex = 102
        Me.Label111.Text = "αｎ(ﾟ)"
        Me.Label111.Visible = False
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Navy
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel14.Controls.Add(Me.Button8)
        Me.Panel14.Controls.Add(Me.Button9)
        Me.Panel14.Controls.Add(Me.Label21)
        Me.Panel14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel14.Enabled = False
        Me.Panel14.Location = New System.Drawing.Point(506, 76)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(69, 41)
        Me.Panel14.TabIndex = 113
        Me.Panel14.Visible = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button8.Location = New System.Drawing.Point(3, 1)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(20, 35)
        Me.Button8.TabIndex = 91
        Me.Button8.Text = "↑"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button9.Location = New System.Drawing.Point(21, 1)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(20, 35)
        Me.Button9.TabIndex = 92
        Me.Button9.Text = "↓"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Navy
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(48, 4)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 35)
        Me.Label21.TabIndex = 93
        Me.Label21.Text = "計算"
        '
        'TextBox31
        '
        Me.TextBox31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox31.Enabled = False
        Me.TextBox31.Location = New System.Drawing.Point(694, 136)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(44, 19)
        Me.TextBox31.TabIndex = 110
        Me.TextBox31.Text = "0"
        Me.TextBox31.Visible = False
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label103.Enabled = False
        Me.Label103.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(942, 99)
        Me.Label103.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(97, 10)
        Me.Label103.TabIndex = 106
        Me.Label103.Text = "*【 歯数2　Z2】"
        Me.Label103.Visible = False
        '
        'TextBox33
        '
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox33.Enabled = False
        Me.TextBox33.Location = New System.Drawing.Point(694, 98)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(44, 19)
        Me.TextBox33.TabIndex = 108
        Me.TextBox33.Text = "0"
        Me.TextBox33.Visible = False
        '
        'TextBox47
        '
        Me.TextBox47.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox47.Enabled = False
        Me.TextBox47.Location = New System.Drawing.Point(694, 82)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(44, 19)
        Me.TextBox47.TabIndex = 98
        Me.TextBox47.Text = "0"
        Me.TextBox47.Visible = False
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Navy
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel15.Controls.Add(Me.Button13)
        Me.Panel15.Controls.Add(Me.Button14)
        Me.Panel15.Controls.Add(Me.Label22)
        Me.Panel15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel15.Enabled = False
        Me.Panel15.Location = New System.Drawing.Point(506, 120)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(69, 41)
        Me.Panel15.TabIndex = 114
        Me.Panel15.Visible = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button13.Location = New System.Drawing.Point(3, 1)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(20, 35)
        Me.Button13.TabIndex = 91
        Me.Button13.Text = "↑"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button14.Location = New System.Drawing.Point(21, 1)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(20, 35)
        Me.Button14.TabIndex = 92
        Me.Button14.Text = "↓"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Navy
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(48, 4)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 35)
        Me.Label22.TabIndex = 93
        Me.Label22.Text = "計算"
        '
        'TextBox32
        '
        Me.TextBox32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox32.Enabled = False
        Me.TextBox32.Location = New System.Drawing.Point(694, 117)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(44, 19)
        Me.TextBox32.TabIndex = 109
        Me.TextBox32.Text = "0"
        Me.TextBox32.Visible = False
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Navy
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label83.Enabled = False
        Me.Label83.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(612, 101)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(50, 19)
        Me.Label83.TabIndex = 112
        Me.Label83.Text = "βS2(ﾟ)"
        Me.Label83.Visible = False
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Navy
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label106.Enabled = False
        Me.Label106.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(612, 82)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(51, 19)
        Me.Label106.TabIndex = 105
        Me.Label106.Text = "Z1(mm)"
        Me.Label106.Visible = False
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Navy
        Me.Label100.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label100.Enabled = False
        Me.Label100.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label100.Location = New System.Drawing.Point(612, 120)
        Me.Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(51, 19)
        Me.Label100.TabIndex = 107
        Me.Label100.Text = "ＹP(mm)　"
        Me.Label100.Visible = False
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Navy
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label84.Enabled = False
        Me.Label84.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(612, 139)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(51, 18)
        Me.Label84.TabIndex = 111
        Me.Label84.Text = "ＺP(mm)　"
        Me.Label84.Visible = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        '設計基本諸元設計
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1123, 722)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Name = "設計基本諸元設計"
        Me.Text = "基本諸元設計"
        Me.TabPage2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel37.ResumeLayout(False)
        Me.Panel37.PerformLayout()
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel40.PerformLayout()
        Me.Panel41.ResumeLayout(False)
        Me.Panel41.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel36.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.Panel24.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel47.ResumeLayout(False)
        Me.Panel55.ResumeLayout(False)
        Me.Panel50.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
