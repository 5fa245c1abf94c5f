Partial Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計諸元設計))
        Me.Label299.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(77, 15)
        Me.Label299.TabIndex = 670
        Me.Label299.Text = "■諸元Ⅲ"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label300.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label300.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label300.ForeColor = System.Drawing.Color.Yellow
        Me.Label300.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label300.Location = New System.Drawing.Point(307, 12)
        Me.Label300.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(54, 19)
        Me.Label300.TabIndex = 668
        Me.Label300.Text = "ラックⅡ"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label303
        '
        Me.Label303.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label303.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label303.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label303.ForeColor = System.Drawing.Color.Yellow
        Me.Label303.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label303.Location = New System.Drawing.Point(212, 11)
        Me.Label303.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(44, 19)
        Me.Label303.TabIndex = 665
        Me.Label303.Text = "点Ⅱ"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label304
        '
        Me.Label304.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label304.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label304.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label304.ForeColor = System.Drawing.Color.Yellow
        Me.Label304.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label304.Location = New System.Drawing.Point(383, 11)
        Me.Label304.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(95, 19)
        Me.Label304.TabIndex = 654
        Me.Label304.Text = "位置Ⅱ"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label305
        '
        Me.Label305.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label305.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label305.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label305.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label305.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label305.Location = New System.Drawing.Point(122, 12)
        Me.Label305.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(44, 19)
        Me.Label305.TabIndex = 653
        Me.Label305.Text = "面Ⅰ"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label306
        '
        Me.Label306.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label306.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.Yellow
        Me.Label306.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label306.Location = New System.Drawing.Point(650, 54)
        Me.Label306.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(55, 16)
        Me.Label306.TabIndex = 648
        Me.Label306.Text = "圧力角Ⅱ　　"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label307
        '
        Me.Label307.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label307.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label307.ForeColor = System.Drawing.Color.Yellow
        Me.Label307.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label307.Location = New System.Drawing.Point(581, 54)
        Me.Label307.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(50, 13)
        Me.Label307.TabIndex = 647
        Me.Label307.Text = "ピッチⅡ"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label308
        '
        Me.Label308.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label308.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label308.ForeColor = System.Drawing.Color.Yellow
        Me.Label308.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label308.Location = New System.Drawing.Point(649, 33)
        Me.Label308.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(89, 13)
        Me.Label308.TabIndex = 585
        Me.Label308.Text = "バックラッシュⅢ"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label309.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.Yellow
        Me.Label309.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label309.Location = New System.Drawing.Point(581, 33)
        Me.Label309.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(50, 13)
        Me.Label309.TabIndex = 637
        Me.Label309.Text = "歯たけⅢ"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label310.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label310.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label310.ForeColor = System.Drawing.Color.Yellow
        Me.Label310.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label310.Location = New System.Drawing.Point(295, 31)
        Me.Label310.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(86, 28)
        Me.Label310.TabIndex = 575
        Me.Label310.Text = "（仮想ラック）"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label319.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label319.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label319.ForeColor = System.Drawing.Color.Yellow
        Me.Label319.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label319.Location = New System.Drawing.Point(22, 11)
        Me.Label319.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(47, 19)
        Me.Label319.TabIndex = 573
        Me.Label319.Text = "距離Ⅱ"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label320
        '
        Me.Label320.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label320.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label320.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label320.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label320.Location = New System.Drawing.Point(746, 35)
        Me.Label320.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(46, 11)
        Me.Label320.TabIndex = 638
        Me.Label320.Text = "歯厚Ⅱ"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label321
        '
        Me.Label321.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label321.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label321.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label321.ForeColor = System.Drawing.Color.Black
        Me.Label321.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label321.Location = New System.Drawing.Point(14, 69)
        Me.Label321.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(75, 19)
        Me.Label321.TabIndex = 693
        Me.Label321.Text = "歯車諸元"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label283
        '
        Me.Label283.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label283.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label283.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label283.Location = New System.Drawing.Point(727, 43)
        Me.Label283.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(41, 13)
        Me.Label283.TabIndex = 691
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label284.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label284.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label284.Location = New System.Drawing.Point(714, 45)
        Me.Label284.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(212, 11)
        Me.Label284.TabIndex = 690
        Me.Label284.Text = "※　　　　　　　印は解析諸量で表示の諸元"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label285.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.Black
        Me.Label285.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label285.Location = New System.Drawing.Point(281, 23)
        Me.Label285.Margin = New System.Windows.Forms.Padding(0)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(106, 19)
        Me.Label285.TabIndex = 689
        Me.Label285.Text = "【設計基準点】"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label286.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.Black
        Me.Label286.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label286.Location = New System.Drawing.Point(175, 23)
        Me.Label286.Margin = New System.Windows.Forms.Padding(0)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(106, 19)
        Me.Label286.TabIndex = 684
        Me.Label286.Text = "【設計基準面】"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label287.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.Black
        Me.Label287.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label287.Location = New System.Drawing.Point(450, 23)
        Me.Label287.Margin = New System.Windows.Forms.Padding(0)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(96, 19)
        Me.Label287.TabIndex = 688
        Me.Label287.Text = "【ラック位置】"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label288.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.Black
        Me.Label288.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label288.Location = New System.Drawing.Point(88, 23)
        Me.Label288.Margin = New System.Windows.Forms.Padding(0)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(96, 19)
        Me.Label288.TabIndex = 687
        Me.Label288.Text = "【軸間距離】"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label289.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.Black
        Me.Label289.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label289.Location = New System.Drawing.Point(574, 23)
        Me.Label289.Margin = New System.Windows.Forms.Padding(0)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(88, 19)
        Me.Label289.TabIndex = 686
        Me.Label289.Text = "【諸元】"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label290.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.Black
        Me.Label290.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label290.Location = New System.Drawing.Point(387, 23)
        Me.Label290.Margin = New System.Windows.Forms.Padding(0)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(96, 19)
        Me.Label290.TabIndex = 685
        Me.Label290.Text = "【ラック】"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(24, 181)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(950, 350)
        Me.PictureBox2.TabIndex = 577
        Me.PictureBox2.TabStop = False
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Green
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel40.Controls.Add(Me.Label49)
        Me.Panel40.Controls.Add(Me.Label67)
        Me.Panel40.ForeColor = System.Drawing.Color.White
        Me.Panel40.Location = New System.Drawing.Point(3, 3)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(1005, 58)
        Me.Panel40.TabIndex = 9
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Green
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Yellow
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(21, 16)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(74, 19)
        Me.Label49.TabIndex = 529
        Me.Label49.Text = "【補足】"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Green
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label67.ForeColor = System.Drawing.Color.Yellow
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(128, 16)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(391, 19)
        Me.Label67.TabIndex = 43
        Me.Label67.Text = "歯車諸元"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel41)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1013, 605)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "　④"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel41.Controls.Add(Me.Panel42)
        Me.Panel41.Controls.Add(Me.Panel44)
        Me.Panel41.Location = New System.Drawing.Point(0, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(1017, 622)
        Me.Panel41.TabIndex = 70
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel42.Controls.Add(Me.Label322)
        Me.Panel42.Controls.Add(Me.Panel68)
        Me.Panel42.Controls.Add(Me.Label311)
        Me.Panel42.Controls.Add(Me.Label312)
        Me.Panel42.Controls.Add(Me.Label313)
        Me.Panel42.Controls.Add(Me.Label314)
        Me.Panel42.Controls.Add(Me.Label315)
        Me.Panel42.Controls.Add(Me.Label316)
        Me.Panel42.Controls.Add(Me.Label317)
        Me.Panel42.Controls.Add(Me.Label318)
        Me.Panel42.Controls.Add(Me.PictureBox3)
        Me.Panel42.ForeColor = System.Drawing.Color.White
        Me.Panel42.Location = New System.Drawing.Point(3, 65)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(1005, 538)
        Me.Panel42.TabIndex = 180
        '
        'Label322
        '
        Me.Label322.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label322.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label322.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label322.ForeColor = System.Drawing.Color.Black
        Me.Label322.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label322.Location = New System.Drawing.Point(14, 77)
        Me.Label322.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(75, 30)
        Me.Label322.TabIndex = 693
        Me.Label322.Text = "かみあい" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　諸元"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel68
        '
        Me.Panel68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel68.Controls.Add(Me.Label323)
        Me.Panel68.Controls.Add(Me.Label324)
        Me.Panel68.Controls.Add(Me.Label325)
        Me.Panel68.Controls.Add(Me.Label326)
        Me.Panel68.Controls.Add(Me.Label327)
        Me.Panel68.Controls.Add(Me.Label328)
        Me.Panel68.Controls.Add(Me.Label329)
        Me.Panel68.Controls.Add(Me.Label330)
        Me.Panel68.Controls.Add(Me.Label331)
        Me.Panel68.Controls.Add(Me.Label332)
        Me.Panel68.Controls.Add(Me.Label333)
        Me.Panel68.Controls.Add(Me.Label334)
        Me.Panel68.Controls.Add(Me.Label335)
        Me.Panel68.Controls.Add(Me.Label336)
        Me.Panel68.Controls.Add(Me.Label337)
        Me.Panel68.Controls.Add(Me.Label338)
        Me.Panel68.Controls.Add(Me.Label339)
        Me.Panel68.Location = New System.Drawing.Point(90, 65)
        Me.Panel68.Name = "Panel68"
        Me.Panel68.Size = New System.Drawing.Size(894, 90)
        Me.Panel68.TabIndex = 692
        '
        'Label323
        '
        Me.Label323.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label323.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label323.ForeColor = System.Drawing.Color.Yellow
        Me.Label323.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label323.Location = New System.Drawing.Point(580, 57)
        Me.Label323.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(50, 13)
        Me.Label323.TabIndex = 679
        Me.Label323.Text = "ピッチⅡ"
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label324
        '
        Me.Label324.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label324.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label324.ForeColor = System.Drawing.Color.Yellow
        Me.Label324.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label324.Location = New System.Drawing.Point(650, 35)
        Me.Label324.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(89, 13)
        Me.Label324.TabIndex = 678
        Me.Label324.Text = "バックラッシュⅢ"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label325
        '
        Me.Label325.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label325.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label325.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label325.Location = New System.Drawing.Point(766, 13)
        Me.Label325.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(60, 13)
        Me.Label325.TabIndex = 675
        Me.Label325.Text = "ねじれ角Ⅰ"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label326
        '
        Me.Label326.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label326.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label326.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label326.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label326.Location = New System.Drawing.Point(713, 14)
        Me.Label326.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(56, 10)
        Me.Label326.TabIndex = 677
        Me.Label326.Text = "圧力角Ⅰ　　"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label327.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label327.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label327.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label327.Location = New System.Drawing.Point(666, 14)
        Me.Label327.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(50, 13)
        Me.Label327.TabIndex = 676
        Me.Label327.Text = "ピッチⅠ"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label328.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label328.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label328.Location = New System.Drawing.Point(581, 13)
        Me.Label328.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(77, 13)
        Me.Label328.TabIndex = 674
        Me.Label328.Text = "モジュールⅠ"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label329.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label329.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label329.Location = New System.Drawing.Point(496, 15)
        Me.Label329.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(77, 11)
        Me.Label329.TabIndex = 673
        Me.Label329.Text = "■ラックⅠ諸元"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label330
        '
        Me.Label330.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label330.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label330.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label330.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label330.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label330.Location = New System.Drawing.Point(306, 11)
        Me.Label330.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(54, 19)
        Me.Label330.TabIndex = 672
        Me.Label330.Text = "ラックⅢ"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label331.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label331.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label331.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label331.Location = New System.Drawing.Point(744, 33)
        Me.Label331.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(46, 16)
        Me.Label331.TabIndex = 656
        Me.Label331.Text = "歯厚Ⅱ"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label332
        '
        Me.Label332.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label332.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label332.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label332.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label332.Location = New System.Drawing.Point(578, 34)
        Me.Label332.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(52, 15)
        Me.Label332.TabIndex = 629
        Me.Label332.Text = "歯たけⅣ"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label333.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label333.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label333.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label333.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label333.Location = New System.Drawing.Point(384, 11)
        Me.Label333.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(95, 19)
        Me.Label333.TabIndex = 626
        Me.Label333.Text = "位置Ⅲ"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label334
        '
        Me.Label334.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label334.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label334.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label334.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label334.Location = New System.Drawing.Point(652, 57)
        Me.Label334.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(52, 13)
        Me.Label334.TabIndex = 608
        Me.Label334.Text = "圧力角Ⅲ　　"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label335
        '
        Me.Label335.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label335.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label335.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label335.ForeColor = System.Drawing.Color.Yellow
        Me.Label335.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label335.Location = New System.Drawing.Point(20, 12)
        Me.Label335.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(47, 19)
        Me.Label335.TabIndex = 590
        Me.Label335.Text = "距離Ⅱ"
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label336.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label336.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label336.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label336.Location = New System.Drawing.Point(495, 32)
        Me.Label336.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(76, 18)
        Me.Label336.TabIndex = 589
        Me.Label336.Text = "■諸元Ⅳ"
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label337
        '
        Me.Label337.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label337.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label337.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label337.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label337.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label337.Location = New System.Drawing.Point(295, 29)
        Me.Label337.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(141, 25)
        Me.Label337.TabIndex = 577
        Me.Label337.Text = "（仮想ラック）"
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label338
        '
        Me.Label338.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label338.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label338.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label338.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label338.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label338.Location = New System.Drawing.Point(216, 12)
        Me.Label338.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(44, 19)
        Me.Label338.TabIndex = 520
        Me.Label338.Text = "点Ⅲ"
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label339
        '
        Me.Label339.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label339.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label339.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label339.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label339.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label339.Location = New System.Drawing.Point(124, 12)
        Me.Label339.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(42, 19)
        Me.Label339.TabIndex = 519
        Me.Label339.Text = "面Ⅱ"
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label311.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label311.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label311.Location = New System.Drawing.Point(727, 46)
        Me.Label311.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(41, 13)
        Me.Label311.TabIndex = 691
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label312.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label312.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label312.Location = New System.Drawing.Point(714, 48)
        Me.Label312.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(212, 11)
        Me.Label312.TabIndex = 690
        Me.Label312.Text = "※　　　　　　　印は解析諸量で表示の諸元"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label313.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.Black
        Me.Label313.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label313.Location = New System.Drawing.Point(281, 26)
        Me.Label313.Margin = New System.Windows.Forms.Padding(0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(106, 19)
        Me.Label313.TabIndex = 689
        Me.Label313.Text = "【設計基準点】"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label314
        '
        Me.Label314.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label314.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.Black
        Me.Label314.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label314.Location = New System.Drawing.Point(175, 26)
        Me.Label314.Margin = New System.Windows.Forms.Padding(0)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(106, 19)
        Me.Label314.TabIndex = 684
        Me.Label314.Text = "【設計基準面】"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label315.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.Black
        Me.Label315.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label315.Location = New System.Drawing.Point(450, 26)
        Me.Label315.Margin = New System.Windows.Forms.Padding(0)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(96, 19)
        Me.Label315.TabIndex = 688
        Me.Label315.Text = "【ラック位置】"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label316.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.Black
        Me.Label316.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label316.Location = New System.Drawing.Point(88, 26)
        Me.Label316.Margin = New System.Windows.Forms.Padding(0)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(96, 19)
        Me.Label316.TabIndex = 687
        Me.Label316.Text = "【軸間距離】"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label317.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label317.ForeColor = System.Drawing.Color.Black
        Me.Label317.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label317.Location = New System.Drawing.Point(574, 26)
        Me.Label317.Margin = New System.Windows.Forms.Padding(0)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(88, 19)
        Me.Label317.TabIndex = 686
        Me.Label317.Text = "【諸元】"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label318.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.ForeColor = System.Drawing.Color.Black
        Me.Label318.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label318.Location = New System.Drawing.Point(387, 26)
        Me.Label318.Margin = New System.Windows.Forms.Padding(0)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(96, 19)
        Me.Label318.TabIndex = 685
        Me.Label318.Text = "【ラック】"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(24, 181)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(950, 350)
        Me.PictureBox3.TabIndex = 576
        Me.PictureBox3.TabStop = False
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Green
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel44.Controls.Add(Me.Label69)
        Me.Panel44.Controls.Add(Me.Label71)
        Me.Panel44.ForeColor = System.Drawing.Color.White
        Me.Panel44.Location = New System.Drawing.Point(3, 3)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(1005, 58)
        Me.Panel44.TabIndex = 9
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Green
        Me.Label69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Yellow
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(21, 16)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(74, 19)
        Me.Label69.TabIndex = 529
        Me.Label69.Text = "【補足】"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Green
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label71.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label71.ForeColor = System.Drawing.Color.Yellow
        Me.Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label71.Location = New System.Drawing.Point(128, 16)
        Me.Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(391, 19)
        Me.Label71.TabIndex = 43
        Me.Label71.Text = "かみあい諸元"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel45)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1013, 605)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "補足3　①"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel45.Controls.Add(Me.Panel46)
        Me.Panel45.Controls.Add(Me.Panel47)
        Me.Panel45.Location = New System.Drawing.Point(0, 0)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(1017, 622)
        Me.Panel45.TabIndex = 69
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel46.Controls.Add(Me.Label184)
        Me.Panel46.Controls.Add(Me.Label82)
        Me.Panel46.Controls.Add(Me.Label81)
        Me.Panel46.Controls.Add(Me.Label80)
        Me.Panel46.Controls.Add(Me.Label77)
        Me.Panel46.Controls.Add(Me.Label76)
        Me.Panel46.Controls.Add(Me.Label75)
        Me.Panel46.Controls.Add(Me.Label193)
        Me.Panel46.Controls.Add(Me.Label181)
        Me.Panel46.Controls.Add(Me.Label180)
        Me.Panel46.Controls.Add(Me.Label186)
        Me.Panel46.Controls.Add(Me.Label182)
        Me.Panel46.Controls.Add(Me.Label183)
        Me.Panel46.Controls.Add(Me.Label185)
        Me.Panel46.Controls.Add(Me.Label177)
        Me.Panel46.Controls.Add(Me.Label173)
        Me.Panel46.Controls.Add(Me.Label162)
        Me.Panel46.Controls.Add(Me.Label175)
        Me.Panel46.Controls.Add(Me.Label174)
        Me.Panel46.Controls.Add(Me.Label161)
        Me.Panel46.Controls.Add(Me.Label160)
        Me.Panel46.Controls.Add(Me.Label159)
        Me.Panel46.Controls.Add(Me.Label158)
        Me.Panel46.Controls.Add(Me.Label164)
        Me.Panel46.Controls.Add(Me.Label163)
        Me.Panel46.Controls.Add(Me.Label169)
        Me.Panel46.Controls.Add(Me.Label171)
        Me.Panel46.Controls.Add(Me.Label172)
        Me.Panel46.Controls.Add(Me.PictureBox19)
        Me.Panel46.Controls.Add(Me.Label176)
        Me.Panel46.ForeColor = System.Drawing.Color.White
        Me.Panel46.Location = New System.Drawing.Point(3, 65)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(1005, 538)
        Me.Panel46.TabIndex = 180
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label184.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label184.Location = New System.Drawing.Point(74, 309)
        Me.Label184.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(192, 14)
        Me.Label184.TabIndex = 600
        Me.Label184.Text = "●歯車1とラックの接触点"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label82.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(72, 483)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(192, 14)
        Me.Label82.TabIndex = 612
        Me.Label82.Text = "●歯車2とラックの接触線"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label81.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Black
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(72, 469)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(192, 14)
        Me.Label81.TabIndex = 611
        Me.Label81.Text = "●歯車1とラックの接触線"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
    End Sub

End Class
