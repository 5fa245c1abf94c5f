Partial Class 設計諸元設計
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計諸元設計))
        '
        'Label219
        '
        Me.Label219.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Black
        Me.Label219.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label219.Location = New System.Drawing.Point(449, 29)
        Me.Label219.Margin = New System.Windows.Forms.Padding(0)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(96, 19)
        Me.Label219.TabIndex = 688
        Me.Label219.Text = "【ラック位置】"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label220.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.Black
        Me.Label220.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label220.Location = New System.Drawing.Point(87, 29)
        Me.Label220.Margin = New System.Windows.Forms.Padding(0)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(96, 19)
        Me.Label220.TabIndex = 687
        Me.Label220.Text = "【軸間距離】"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label222.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.Black
        Me.Label222.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label222.Location = New System.Drawing.Point(573, 29)
        Me.Label222.Margin = New System.Windows.Forms.Padding(0)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(88, 19)
        Me.Label222.TabIndex = 686
        Me.Label222.Text = "【諸元】"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label223.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.Black
        Me.Label223.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label223.Location = New System.Drawing.Point(386, 29)
        Me.Label223.Margin = New System.Windows.Forms.Padding(0)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(96, 19)
        Me.Label223.TabIndex = 685
        Me.Label223.Text = "【ラック】"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label225.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label225.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label225.ForeColor = System.Drawing.Color.Black
        Me.Label225.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label225.Location = New System.Drawing.Point(11, 81)
        Me.Label225.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(75, 19)
        Me.Label225.TabIndex = 683
        Me.Label225.Text = "標準諸元"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel65.Controls.Add(Me.Label231)
        Me.Panel65.Controls.Add(Me.Label233)
        Me.Panel65.Controls.Add(Me.Label234)
        Me.Panel65.Controls.Add(Me.Label235)
        Me.Panel65.Controls.Add(Me.Label236)
        Me.Panel65.Controls.Add(Me.Label237)
        Me.Panel65.Controls.Add(Me.Label238)
        Me.Panel65.Controls.Add(Me.Label239)
        Me.Panel65.Controls.Add(Me.Label243)
        Me.Panel65.Controls.Add(Me.Label245)
        Me.Panel65.Controls.Add(Me.Label246)
        Me.Panel65.Controls.Add(Me.Label248)
        Me.Panel65.Controls.Add(Me.Label249)
        Me.Panel65.Controls.Add(Me.Label250)
        Me.Panel65.Location = New System.Drawing.Point(87, 65)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(894, 75)
        Me.Panel65.TabIndex = 682
        '
        'Label231
        '
        Me.Label231.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label231.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label231.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label231.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label231.Location = New System.Drawing.Point(800, 17)
        Me.Label231.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(60, 13)
        Me.Label231.TabIndex = 666
        Me.Label231.Text = "ねじれ角Ⅰ"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label233.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label233.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label233.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label233.Location = New System.Drawing.Point(736, 17)
        Me.Label233.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(56, 13)
        Me.Label233.TabIndex = 668
        Me.Label233.Text = "圧力角Ⅰ　　"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label234.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label234.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label234.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label234.Location = New System.Drawing.Point(668, 16)
        Me.Label234.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(50, 13)
        Me.Label234.TabIndex = 667
        Me.Label234.Text = "ピッチⅠ"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label235.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label235.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label235.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label235.Location = New System.Drawing.Point(581, 17)
        Me.Label235.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(77, 13)
        Me.Label235.TabIndex = 665
        Me.Label235.Text = "モジュールⅠ"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label236.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label236.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label236.Location = New System.Drawing.Point(496, 19)
        Me.Label236.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(77, 11)
        Me.Label236.TabIndex = 664
        Me.Label236.Text = "■ラックⅠ諸元"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label237.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label237.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label237.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label237.Location = New System.Drawing.Point(650, 35)
        Me.Label237.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(86, 13)
        Me.Label237.TabIndex = 656
        Me.Label237.Text = "バックラッシュⅠ"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label238.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label238.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label238.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label238.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label238.Location = New System.Drawing.Point(312, 16)
        Me.Label238.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(53, 19)
        Me.Label238.TabIndex = 655
        Me.Label238.Text = "ラックⅠ"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label239.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label239.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label239.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label239.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label239.Location = New System.Drawing.Point(213, 16)
        Me.Label239.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(44, 19)
        Me.Label239.TabIndex = 654
        Me.Label239.Text = "点Ⅰ"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label243.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label243.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label243.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label243.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label243.Location = New System.Drawing.Point(122, 15)
        Me.Label243.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(44, 19)
        Me.Label243.TabIndex = 653
        Me.Label243.Text = "面Ⅰ"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label245.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label245.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label245.Location = New System.Drawing.Point(496, 36)
        Me.Label245.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(77, 12)
        Me.Label245.TabIndex = 637
        Me.Label245.Text = "■諸元Ⅰ"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label246.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label246.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label246.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label246.Location = New System.Drawing.Point(581, 35)
        Me.Label246.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(50, 12)
        Me.Label246.TabIndex = 636
        Me.Label246.Text = "歯たけⅠ"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label248.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label248.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label248.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label248.Location = New System.Drawing.Point(747, 35)
        Me.Label248.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(46, 12)
        Me.Label248.TabIndex = 605
        Me.Label248.Text = "歯厚Ⅰ"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label249.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label249.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label249.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label249.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label249.Location = New System.Drawing.Point(391, 16)
        Me.Label249.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(45, 19)
        Me.Label249.TabIndex = 609
        Me.Label249.Text = "位置Ⅰ"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label250.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label250.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label250.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label250.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label250.Location = New System.Drawing.Point(22, 16)
        Me.Label250.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(47, 19)
        Me.Label250.TabIndex = 608
        Me.Label250.Text = "距離Ⅰ"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(24, 181)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(950, 350)
        Me.PictureBox1.TabIndex = 577
        Me.PictureBox1.TabStop = False
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.Green
        Me.Panel43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel43.Controls.Add(Me.Label178)
        Me.Panel43.Controls.Add(Me.Label179)
        Me.Panel43.ForeColor = System.Drawing.Color.White
        Me.Panel43.Location = New System.Drawing.Point(3, 3)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(1005, 58)
        Me.Panel43.TabIndex = 9
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.Green
        Me.Label178.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Yellow
        Me.Label178.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label178.Location = New System.Drawing.Point(21, 16)
        Me.Label178.Margin = New System.Windows.Forms.Padding(0)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(74, 19)
        Me.Label178.TabIndex = 529
        Me.Label178.Text = "【補足】"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.Green
        Me.Label179.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label179.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label179.ForeColor = System.Drawing.Color.Yellow
        Me.Label179.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label179.Location = New System.Drawing.Point(128, 16)
        Me.Label179.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(391, 19)
        Me.Label179.TabIndex = 43
        Me.Label179.Text = "標準諸元"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel33)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1013, 605)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "　②"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel33.Controls.Add(Me.Panel34)
        Me.Panel33.Controls.Add(Me.Panel35)
        Me.Panel33.Location = New System.Drawing.Point(0, 0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(1017, 622)
        Me.Panel33.TabIndex = 70
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.Label265)
        Me.Panel34.Controls.Add(Me.Panel66)
        Me.Panel34.Controls.Add(Me.Label252)
        Me.Panel34.Controls.Add(Me.Label253)
        Me.Panel34.Controls.Add(Me.Label255)
        Me.Panel34.Controls.Add(Me.Label256)
        Me.Panel34.Controls.Add(Me.Label257)
        Me.Panel34.Controls.Add(Me.Label258)
        Me.Panel34.Controls.Add(Me.Label263)
        Me.Panel34.Controls.Add(Me.Label264)
        Me.Panel34.Controls.Add(Me.PictureBox4)
        Me.Panel34.ForeColor = System.Drawing.Color.White
        Me.Panel34.Location = New System.Drawing.Point(3, 65)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(1005, 538)
        Me.Panel34.TabIndex = 180
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label265.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label265.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label265.ForeColor = System.Drawing.Color.Black
        Me.Label265.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label265.Location = New System.Drawing.Point(15, 72)
        Me.Label265.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(75, 19)
        Me.Label265.TabIndex = 693
        Me.Label265.Text = "加工諸元"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel66
        '
        Me.Panel66.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel66.Controls.Add(Me.Label266)
        Me.Panel66.Controls.Add(Me.Label267)
        Me.Panel66.Controls.Add(Me.Label268)
        Me.Panel66.Controls.Add(Me.Label269)
        Me.Panel66.Controls.Add(Me.Label271)
        Me.Panel66.Controls.Add(Me.Label272)
        Me.Panel66.Controls.Add(Me.Label273)
        Me.Panel66.Controls.Add(Me.Label274)
        Me.Panel66.Controls.Add(Me.Label275)
        Me.Panel66.Controls.Add(Me.Label278)
        Me.Panel66.Controls.Add(Me.Label279)
        Me.Panel66.Controls.Add(Me.Label280)
        Me.Panel66.Controls.Add(Me.Label281)
        Me.Panel66.Controls.Add(Me.Label282)
        Me.Panel66.Location = New System.Drawing.Point(91, 58)
        Me.Panel66.Name = "Panel66"
        Me.Panel66.Size = New System.Drawing.Size(894, 71)
        Me.Panel66.TabIndex = 692
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label266.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label266.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label266.Location = New System.Drawing.Point(800, 12)
        Me.Label266.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(60, 13)
        Me.Label266.TabIndex = 661
        Me.Label266.Text = "ねじれ角Ⅰ"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label267.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label267.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label267.Location = New System.Drawing.Point(737, 11)
        Me.Label267.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(56, 13)
        Me.Label267.TabIndex = 663
        Me.Label267.Text = "圧力角Ⅰ　　"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label268.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label268.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label268.Location = New System.Drawing.Point(668, 12)
        Me.Label268.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(50, 13)
        Me.Label268.TabIndex = 662
        Me.Label268.Text = "ピッチⅠ"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label269.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label269.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label269.Location = New System.Drawing.Point(580, 13)
        Me.Label269.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(77, 13)
        Me.Label269.TabIndex = 660
        Me.Label269.Text = "モジュールⅠ"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label271.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label271.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label271.Location = New System.Drawing.Point(495, 15)
        Me.Label271.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(77, 11)
        Me.Label271.TabIndex = 659
        Me.Label271.Text = "■ラックⅠ諸元"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label272.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label272.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label272.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label272.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label272.Location = New System.Drawing.Point(369, 13)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(98, 18)
        Me.Label272.TabIndex = 658
        Me.Label272.Text = "位置R1，R2"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label273.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label273.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label273.Location = New System.Drawing.Point(647, 34)
        Me.Label273.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(89, 13)
        Me.Label273.TabIndex = 657
        Me.Label273.Text = "バックラッシュⅡ"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label274.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label274.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label274.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label274.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label274.Location = New System.Drawing.Point(300, 13)
        Me.Label274.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(53, 19)
        Me.Label274.TabIndex = 656
        Me.Label274.Text = "ラックⅠ"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label275.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label275.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label275.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label275.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label275.Location = New System.Drawing.Point(213, 12)
        Me.Label275.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(44, 19)
        Me.Label275.TabIndex = 655
        Me.Label275.Text = "点Ⅰ"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label278
        '
        Me.Label278.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label278.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label278.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label278.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label278.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label278.Location = New System.Drawing.Point(122, 11)
        Me.Label278.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(44, 19)
        Me.Label278.TabIndex = 652
        Me.Label278.Text = "面Ⅰ"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label279.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label279.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label279.Location = New System.Drawing.Point(744, 35)
        Me.Label279.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(46, 11)
        Me.Label279.TabIndex = 622
        Me.Label279.Text = "歯厚Ⅱ"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label280.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label280.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label280.Location = New System.Drawing.Point(581, 35)
        Me.Label280.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(50, 11)
        Me.Label280.TabIndex = 620
        Me.Label280.Text = "歯たけⅡ"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label281.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label281.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label281.Location = New System.Drawing.Point(495, 33)
        Me.Label281.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(114, 12)
        Me.Label281.TabIndex = 588
        Me.Label281.Text = "■諸元Ⅱ"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label282
        '
        Me.Label282.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label282.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label282.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label282.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label282.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label282.Location = New System.Drawing.Point(22, 12)
        Me.Label282.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(47, 19)
        Me.Label282.TabIndex = 519
        Me.Label282.Text = "距離Ⅰ"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label252.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label252.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label252.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label252.Location = New System.Drawing.Point(727, 42)
        Me.Label252.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(41, 13)
        Me.Label252.TabIndex = 691
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label253.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label253.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label253.Location = New System.Drawing.Point(714, 44)
        Me.Label253.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(212, 11)
        Me.Label253.TabIndex = 690
        Me.Label253.Text = "※　　　　　　　印は解析諸量で表示の諸元"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label255.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Black
        Me.Label255.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label255.Location = New System.Drawing.Point(281, 22)
        Me.Label255.Margin = New System.Windows.Forms.Padding(0)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(106, 19)
        Me.Label255.TabIndex = 689
        Me.Label255.Text = "【設計基準点】"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label256.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Black
        Me.Label256.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label256.Location = New System.Drawing.Point(175, 22)
        Me.Label256.Margin = New System.Windows.Forms.Padding(0)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(106, 19)
        Me.Label256.TabIndex = 684
        Me.Label256.Text = "【設計基準面】"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label257.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.Black
        Me.Label257.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label257.Location = New System.Drawing.Point(450, 22)
        Me.Label257.Margin = New System.Windows.Forms.Padding(0)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(96, 19)
        Me.Label257.TabIndex = 688
        Me.Label257.Text = "【ラック位置】"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label258.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.Black
        Me.Label258.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label258.Location = New System.Drawing.Point(88, 22)
        Me.Label258.Margin = New System.Windows.Forms.Padding(0)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(96, 19)
        Me.Label258.TabIndex = 687
        Me.Label258.Text = "【軸間距離】"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label263.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.Black
        Me.Label263.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label263.Location = New System.Drawing.Point(574, 22)
        Me.Label263.Margin = New System.Windows.Forms.Padding(0)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(88, 19)
        Me.Label263.TabIndex = 686
        Me.Label263.Text = "【諸元】"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label264.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.Black
        Me.Label264.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label264.Location = New System.Drawing.Point(387, 22)
        Me.Label264.Margin = New System.Windows.Forms.Padding(0)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(96, 19)
        Me.Label264.TabIndex = 685
        Me.Label264.Text = "【ラック】"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.White
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(24, 181)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(950, 350)
        Me.PictureBox4.TabIndex = 577
        Me.PictureBox4.TabStop = False
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Green
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel35.Controls.Add(Me.Label47)
        Me.Panel35.Controls.Add(Me.Label48)
        Me.Panel35.ForeColor = System.Drawing.Color.White
        Me.Panel35.Location = New System.Drawing.Point(3, 3)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(1005, 58)
        Me.Panel35.TabIndex = 9
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Green
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Yellow
        Me.Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label47.Location = New System.Drawing.Point(21, 16)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(74, 19)
        Me.Label47.TabIndex = 529
        Me.Label47.Text = "【補足】"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Green
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold)
        Me.Label48.ForeColor = System.Drawing.Color.Yellow
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(128, 16)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(391, 19)
        Me.Label48.TabIndex = 43
        Me.Label48.Text = "加工諸元"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel37)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1013, 605)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "　③"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel37.Controls.Add(Me.Panel39)
        Me.Panel37.Controls.Add(Me.Panel40)
        Me.Panel37.Location = New System.Drawing.Point(0, 0)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(1017, 622)
        Me.Panel37.TabIndex = 70
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel39.Controls.Add(Me.Panel67)
        Me.Panel39.Controls.Add(Me.Label321)
        Me.Panel39.Controls.Add(Me.Label283)
        Me.Panel39.Controls.Add(Me.Label284)
        Me.Panel39.Controls.Add(Me.Label285)
        Me.Panel39.Controls.Add(Me.Label286)
        Me.Panel39.Controls.Add(Me.Label287)
        Me.Panel39.Controls.Add(Me.Label288)
        Me.Panel39.Controls.Add(Me.Label289)
        Me.Panel39.Controls.Add(Me.Label290)
        Me.Panel39.Controls.Add(Me.PictureBox2)
        Me.Panel39.ForeColor = System.Drawing.Color.White
        Me.Panel39.Location = New System.Drawing.Point(3, 65)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(1005, 538)
        Me.Panel39.TabIndex = 180
        '
        'Panel67
        '
        Me.Panel67.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel67.Controls.Add(Me.Label291)
        Me.Panel67.Controls.Add(Me.Label294)
        Me.Panel67.Controls.Add(Me.Label295)
        Me.Panel67.Controls.Add(Me.Label296)
        Me.Panel67.Controls.Add(Me.Label297)
        Me.Panel67.Controls.Add(Me.Label299)
        Me.Panel67.Controls.Add(Me.Label300)
        Me.Panel67.Controls.Add(Me.Label303)
        Me.Panel67.Controls.Add(Me.Label304)
        Me.Panel67.Controls.Add(Me.Label305)
        Me.Panel67.Controls.Add(Me.Label306)
        Me.Panel67.Controls.Add(Me.Label307)
        Me.Panel67.Controls.Add(Me.Label308)
        Me.Panel67.Controls.Add(Me.Label309)
        Me.Panel67.Controls.Add(Me.Label310)
        Me.Panel67.Controls.Add(Me.Label319)
        Me.Panel67.Controls.Add(Me.Label320)
        Me.Panel67.Location = New System.Drawing.Point(90, 61)
        Me.Panel67.Name = "Panel67"
        Me.Panel67.Size = New System.Drawing.Size(894, 97)
        Me.Panel67.TabIndex = 692
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label291.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label291.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label291.Location = New System.Drawing.Point(800, 14)
        Me.Label291.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(60, 13)
        Me.Label291.TabIndex = 673
        Me.Label291.Text = "ねじれ角Ⅰ"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label294.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label294.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label294.Location = New System.Drawing.Point(737, 13)
        Me.Label294.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(56, 13)
        Me.Label294.TabIndex = 675
        Me.Label294.Text = "圧力角Ⅰ　　"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label295.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label295.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label295.Location = New System.Drawing.Point(679, 14)
        Me.Label295.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(50, 13)
        Me.Label295.TabIndex = 674
        Me.Label295.Text = "ピッチⅠ"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label296.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label296.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label296.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label296.Location = New System.Drawing.Point(581, 13)
        Me.Label296.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(77, 13)
        Me.Label296.TabIndex = 672
        Me.Label296.Text = "モジュールⅠ"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label297.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label297.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label297.Location = New System.Drawing.Point(496, 15)
        Me.Label297.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(77, 11)
        Me.Label297.TabIndex = 671
        Me.Label297.Text = "■ラックⅠ諸元"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label299.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.Yellow
        Me.Label299.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label299.Location = New System.Drawing.Point(496, 31)
    End Sub

End Class
