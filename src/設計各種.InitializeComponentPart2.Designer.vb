Partial Public Class 設計各種
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Panel53
        '
        Me.Panel53.TabIndex = 140
        '
        'Label413
        '
        Me.Label413.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label413.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label413.ForeColor = System.Drawing.Color.Yellow
        Me.Label413.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label413.Location = New System.Drawing.Point(599, 4)
        Me.Label413.Margin = New System.Windows.Forms.Padding(0)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(324, 17)
        Me.Label413.TabIndex = 595
        Me.Label413.Text = "★ 切り下げは，切り下げ指標が正の符号の時に発生します．"
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Yellow
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(230, 35)
        Me.Label18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(639, 18)
        Me.Label18.TabIndex = 654
        Me.Label18.Text = "※ 実際の切り下げは，ウォームでは切り下げに対する余裕が大きい為に問題とならず，主としてホイールの課題となります．"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label85.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label85.ForeColor = System.Drawing.Color.Yellow
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(230, 6)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(365, 13)
        Me.Label85.TabIndex = 632
        Me.Label85.Text = "★ ここでは，切り下げの新しい指標として切り下げ指標を導入します．"
        '
        'Label412
        '
        Me.Label412.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label412.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label412.ForeColor = System.Drawing.Color.Yellow
        Me.Label412.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label412.Location = New System.Drawing.Point(230, 19)
        Me.Label412.Margin = New System.Windows.Forms.Padding(0)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(568, 16)
        Me.Label412.TabIndex = 594
        Me.Label412.Text = "★ 切り下げがある場合，切り下げ指標以上の値を転位係数に追加することにより防止する" & _
    "ことができます．"
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label297.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label297.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label297.ForeColor = System.Drawing.Color.Yellow
        Me.Label297.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label297.Location = New System.Drawing.Point(19, 15)
        Me.Label297.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(175, 27)
        Me.Label297.TabIndex = 6
        Me.Label297.Text = "切り下げ指標"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Panel39)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(1004, 584)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "②"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Panel39
        '
        Me.Panel39.AllowDrop = True
        Me.Panel39.AutoScroll = True
        Me.Panel39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel39.Controls.Add(Me.Panel31)
        Me.Panel39.Controls.Add(Me.Panel75)
        Me.Panel39.Controls.Add(Me.Label446)
        Me.Panel39.Controls.Add(Me.Label371)
        Me.Panel39.Controls.Add(Me.Panel19)
        Me.Panel39.Controls.Add(Me.Panel32)
        Me.Panel39.Controls.Add(Me.Panel33)
        Me.Panel39.Controls.Add(Me.Panel79)
        Me.Panel39.Controls.Add(Me.Panel42)
        Me.Panel39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel39.ForeColor = System.Drawing.Color.White
        Me.Panel39.Location = New System.Drawing.Point(0, 0)
        Me.Panel39.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(1003, 630)
        Me.Panel39.TabIndex = 93
        Me.Panel39.TabStop = True
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label70)
        Me.Panel31.Controls.Add(Me.Panel74)
        Me.Panel31.Controls.Add(Me.TextBox7)
        Me.Panel31.Controls.Add(Me.Panel73)
        Me.Panel31.Controls.Add(Me.Label82)
        Me.Panel31.Controls.Add(Me.TextBox20)
        Me.Panel31.Controls.Add(Me.Label86)
        Me.Panel31.Controls.Add(Me.Label87)
        Me.Panel31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel31.ForeColor = System.Drawing.Color.White
        Me.Panel31.Location = New System.Drawing.Point(19, 258)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(477, 319)
        Me.Panel31.TabIndex = 611
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label70.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label70.Location = New System.Drawing.Point(176, 7)
        Me.Label70.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(278, 28)
        Me.Label70.TabIndex = 632
        Me.Label70.Text = "※符号正で切り下げのある場合は，切り下げを防ぐ最小転位係数となります．"
        '
        'Panel74
        '
        Me.Panel74.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel74.Controls.Add(Me.Label74)
        Me.Panel74.Controls.Add(Me.Button16)
        Me.Panel74.Controls.Add(Me.Label105)
        Me.Panel74.Controls.Add(Me.Label75)
        Me.Panel74.Controls.Add(Me.Button19)
        Me.Panel74.Controls.Add(Me.Label83)
        Me.Panel74.Controls.Add(Me.Label78)
        Me.Panel74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel74.ForeColor = System.Drawing.Color.White
        Me.Panel74.Location = New System.Drawing.Point(43, 73)
        Me.Panel74.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel74.Name = "Panel74"
        Me.Panel74.Size = New System.Drawing.Size(412, 98)
        Me.Panel74.TabIndex = 625
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label74.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.Black
        Me.Label74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label74.Location = New System.Drawing.Point(134, 38)
        Me.Label74.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(276, 11)
        Me.Label74.TabIndex = 634
        Me.Label74.Text = "値が±1以内が有効です．"
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button16.Location = New System.Drawing.Point(28, 25)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(92, 20)
        Me.Button16.TabIndex = 633
        Me.Button16.Text = "指標零"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label105.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label105.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label105.Location = New System.Drawing.Point(5, 7)
        Me.Label105.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(94, 15)
        Me.Label105.TabIndex = 118
        Me.Label105.Text = " フィードバック"
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label75.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label75.Location = New System.Drawing.Point(133, 25)
        Me.Label75.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(231, 16)
        Me.Label75.TabIndex = 108
        Me.Label75.Text = "転位係数に指標零の転位係数を代入します"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button19.Location = New System.Drawing.Point(28, 58)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(92, 20)
        Me.Button19.TabIndex = 111
        Me.Button19.Text = "軸間距離一定"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label83.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label83.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label83.Location = New System.Drawing.Point(132, 73)
        Me.Label83.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(269, 10)
        Me.Label83.TabIndex = 117
        Me.Label83.Text = " ※歯車２の転位係数が変わりますので注意が必要です"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label78.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(132, 58)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(274, 15)
        Me.Label78.TabIndex = 109
        Me.Label78.Text = "x1=－x2とし,誤差零の場合の軸間距離を一定とします"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox7.Enabled = False
        Me.TextBox7.Location = New System.Drawing.Point(173, 183)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(65, 19)
        Me.TextBox7.TabIndex = 112
        Me.TextBox7.Text = "0.081"
        '
        'Panel73
        '
        Me.Panel73.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel73.Controls.Add(Me.Label77)
        Me.Panel73.Controls.Add(Me.Label79)
        Me.Panel73.Controls.Add(Me.Button18)
        Me.Panel73.Controls.Add(Me.Label80)
        Me.Panel73.Controls.Add(Me.Label84)
        Me.Panel73.Controls.Add(Me.Button17)
        Me.Panel73.Controls.Add(Me.Label76)
        Me.Panel73.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel73.ForeColor = System.Drawing.Color.White
        Me.Panel73.Location = New System.Drawing.Point(43, 221)
        Me.Panel73.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel73.Name = "Panel73"
        Me.Panel73.Size = New System.Drawing.Size(412, 89)
        Me.Panel73.TabIndex = 624
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label77.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(130, 37)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(276, 11)
        Me.Label77.TabIndex = 633
        Me.Label77.Text = "値が±1以内が有効です．"
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label79.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(4, 5)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(94, 15)
        Me.Label79.TabIndex = 116
        Me.Label79.Text = " フィードバック"
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button18.Location = New System.Drawing.Point(30, 23)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(92, 20)
        Me.Button18.TabIndex = 105
        Me.Button18.Text = "指標零"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(130, 23)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(276, 11)
        Me.Label80.TabIndex = 108
        Me.Label80.Text = "転位係数に指標零の転位係数を代入します"
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label84.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label84.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label84.Location = New System.Drawing.Point(127, 69)
        Me.Label84.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(272, 10)
        Me.Label84.TabIndex = 118
        Me.Label84.Text = " ※歯車１の転位係数が変わりますので注意が必要です"
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button17.Location = New System.Drawing.Point(30, 49)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(92, 20)
        Me.Button17.TabIndex = 111
        Me.Button17.Text = "軸間距離一定"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label76.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label76.Location = New System.Drawing.Point(131, 54)
        Me.Label76.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(270, 15)
        Me.Label76.TabIndex = 109
        Me.Label76.Text = "x1=－x2とし,誤差零の場合の軸間距離を一定とします"
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Navy
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label82.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(-2, 1)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(166, 23)
        Me.Label82.TabIndex = 119
        Me.Label82.Text = "　指標零とする転位係数"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox20.Enabled = False
        Me.TextBox20.Location = New System.Drawing.Point(175, 38)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(63, 19)
        Me.TextBox20.TabIndex = 112
        Me.TextBox20.Text = "-5.106"
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label86.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label86.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(25, 187)
        Me.Label86.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(165, 14)
        Me.Label86.TabIndex = 111
        Me.Label86.Text = "【指標零の転位係数】 歯車２"
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label87.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label87.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label87.Location = New System.Drawing.Point(25, 43)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(165, 14)
        Me.Label87.TabIndex = 111
        Me.Label87.Text = "【指標零の転位係数】 歯車１"
        '
        'Panel75
        '
        Me.Panel75.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel75.Controls.Add(Me.Label415)
        Me.Panel75.Controls.Add(Me.TextBox42)
        Me.Panel75.Controls.Add(Me.TextBox43)
        Me.Panel75.Controls.Add(Me.Label447)
        Me.Panel75.Controls.Add(Me.Label449)
        Me.Panel75.Controls.Add(Me.Label452)
        Me.Panel75.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel75.ForeColor = System.Drawing.Color.White
        Me.Panel75.Location = New System.Drawing.Point(19, 81)
        Me.Panel75.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel75.Name = "Panel75"
        Me.Panel75.Size = New System.Drawing.Size(477, 88)
        Me.Panel75.TabIndex = 623
        '
        'Label415
        '
        Me.Label415.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label415.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label415.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label415.ForeColor = System.Drawing.Color.Navy
        Me.Label415.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label415.Location = New System.Drawing.Point(176, 9)
        Me.Label415.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(210, 14)
        Me.Label415.TabIndex = 574
        Me.Label415.Text = "☆　転位係数＝転位量/モジュール"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.White
        Me.TextBox42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox42.Enabled = False
        Me.TextBox42.Location = New System.Drawing.Point(197, 31)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(62, 19)
        Me.TextBox42.TabIndex = 99
        Me.TextBox42.Text = "0.3"
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.White
        Me.TextBox43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox43.Enabled = False
        Me.TextBox43.Location = New System.Drawing.Point(197, 48)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(62, 19)
        Me.TextBox43.TabIndex = 100
        Me.TextBox43.Text = "0.3"
        '
        'Label447
        '
        Me.Label447.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label447.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label447.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label447.ForeColor = System.Drawing.Color.Black
        Me.Label447.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label447.Location = New System.Drawing.Point(25, 35)
        Me.Label447.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(165, 14)
        Me.Label447.TabIndex = 95
        Me.Label447.Text = "【転位係数 】 歯車１"
        '
        'Label449
        '
        Me.Label449.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label449.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label449.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label449.ForeColor = System.Drawing.Color.Black
        Me.Label449.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label449.Location = New System.Drawing.Point(25, 52)
        Me.Label449.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(165, 14)
        Me.Label449.TabIndex = 97
        Me.Label449.Text = "【転位係数 】 歯車２"
        '
        'Label452
        '
        Me.Label452.BackColor = System.Drawing.Color.Navy
        Me.Label452.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label452.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label452.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label452.ForeColor = System.Drawing.Color.White
        Me.Label452.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label452.Location = New System.Drawing.Point(-2, 0)
        Me.Label452.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(150, 23)
        Me.Label452.TabIndex = 87
        Me.Label452.Text = "  転位係数"
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label446
        '
        Me.Label446.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label446.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label446.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label446.ForeColor = System.Drawing.Color.Navy
        Me.Label446.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label446.Location = New System.Drawing.Point(508, 54)
        Me.Label446.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(228, 14)
        Me.Label446.TabIndex = 622
        Me.Label446.Text = "■標準諸元の場合"
        '
        'Label371
        '
        Me.Label371.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label371.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label371.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label371.ForeColor = System.Drawing.Color.Navy
        Me.Label371.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label371.Location = New System.Drawing.Point(16, 54)
        Me.Label371.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(228, 14)
        Me.Label371.TabIndex = 621
        Me.Label371.Text = "■ かみあい諸元の場合"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label27)
        Me.Panel19.Controls.Add(Me.Label37)
        Me.Panel19.Controls.Add(Me.Label40)
        Me.Panel19.Controls.Add(Me.TextBox10)
        Me.Panel19.Controls.Add(Me.Label50)
        Me.Panel19.Controls.Add(Me.TextBox9)
        Me.Panel19.Controls.Add(Me.Label65)
        Me.Panel19.Controls.Add(Me.Label67)
        Me.Panel19.Controls.Add(Me.Label69)
        Me.Panel19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel19.ForeColor = System.Drawing.Color.White
        Me.Panel19.Location = New System.Drawing.Point(19, 169)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(477, 91)
        Me.Panel19.TabIndex = 610
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(311, 38)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(165, 14)
        Me.Label27.TabIndex = 114
        Me.Label27.Text = "切り下げ防止の条件"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(264, 38)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(34, 15)
        Me.Label37.TabIndex = 113
        Me.Label37.Text = "　≦0"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label40.Location = New System.Drawing.Point(25, 40)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(165, 14)
        Me.Label40.TabIndex = 111
        Me.Label40.Text = "【切り下げ指標】 歯車１"
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox10.Enabled = False
        Me.TextBox10.Location = New System.Drawing.Point(197, 34)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(62, 19)
        Me.TextBox10.TabIndex = 112
        Me.TextBox10.Text = "-5.406"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label50.Location = New System.Drawing.Point(311, 63)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(165, 14)
        Me.Label50.TabIndex = 110
        Me.Label50.Text = "切り下げ防止の条件"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox9.Enabled = False
        Me.TextBox9.Location = New System.Drawing.Point(197, 59)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(62, 19)
        Me.TextBox9.TabIndex = 96
        Me.TextBox9.Text = "-0.219"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label65.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(264, 63)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(34, 15)
        Me.Label65.TabIndex = 106
        Me.Label65.Text = "　≦0"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(25, 63)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(165, 14)
        Me.Label67.TabIndex = 97
        Me.Label67.Text = "【切り下げ指標】 歯車２"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Navy
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(-1, 0)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(164, 23)
        Me.Label69.TabIndex = 87
        Me.Label69.Text = "  切り下げ指標"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.Label88)
        Me.Panel32.Controls.Add(Me.Panel76)
        Me.Panel32.Controls.Add(Me.Panel77)
        Me.Panel32.Controls.Add(Me.TextBox33)
        Me.Panel32.Controls.Add(Me.Label106)
        Me.Panel32.Controls.Add(Me.TextBox23)
        Me.Panel32.Controls.Add(Me.Label93)
        Me.Panel32.Controls.Add(Me.Label94)
        Me.Panel32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel32.ForeColor = System.Drawing.Color.White
        Me.Panel32.Location = New System.Drawing.Point(510, 258)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(479, 319)
        Me.Panel32.TabIndex = 141
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label88.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label88.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label88.Location = New System.Drawing.Point(173, 7)
        Me.Label88.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(278, 28)
        Me.Label88.TabIndex = 633
        Me.Label88.Text = "※符号正で切り下げのある場合は，切り下げを防ぐ最小転位係数となります．"
        '
        'Panel76
        '
        Me.Panel76.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel76.Controls.Add(Me.Label151)
        Me.Panel76.Controls.Add(Me.Label89)
        Me.Panel76.Controls.Add(Me.Button20)
        Me.Panel76.Controls.Add(Me.Label91)
        Me.Panel76.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel76.ForeColor = System.Drawing.Color.White
        Me.Panel76.Location = New System.Drawing.Point(44, 221)
        Me.Panel76.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel76.Name = "Panel76"
        Me.Panel76.Size = New System.Drawing.Size(419, 89)
        Me.Panel76.TabIndex = 626
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label151.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label151.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Black
        Me.Label151.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label151.Location = New System.Drawing.Point(127, 47)
        Me.Label151.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(276, 11)
        Me.Label151.TabIndex = 635
        Me.Label151.Text = "値が±1以内が有効です．"
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label89.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label89.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label89.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label89.Location = New System.Drawing.Point(10, 5)
        Me.Label89.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(94, 15)
        Me.Label89.TabIndex = 119
        Me.Label89.Text = " フィードバック"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(29, 33)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(91, 20)
        Me.Button20.TabIndex = 105
        Me.Button20.Text = "指標零"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label91.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label91.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label91.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label91.Location = New System.Drawing.Point(127, 33)
        Me.Label91.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(284, 10)
        Me.Label91.TabIndex = 111
        Me.Label91.Text = "指標零の転位係数を転位係数にフィードバックします"
        '
        'Panel77
        '
        Me.Panel77.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel77.Controls.Add(Me.Label121)
        Me.Panel77.Controls.Add(Me.Label109)
        Me.Panel77.Controls.Add(Me.Button21)
        Me.Panel77.Controls.Add(Me.Label92)
        Me.Panel77.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel77.ForeColor = System.Drawing.Color.White
        Me.Panel77.Location = New System.Drawing.Point(44, 73)
        Me.Panel77.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel77.Name = "Panel77"
        Me.Panel77.Size = New System.Drawing.Size(412, 79)
        Me.Panel77.TabIndex = 626
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label121.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Black
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(127, 38)
        Me.Label121.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(276, 11)
        Me.Label121.TabIndex = 634
        Me.Label121.Text = "値が±1以内が有効です．"
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label109.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label109.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label109.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label109.Location = New System.Drawing.Point(10, 3)
        Me.Label109.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(94, 15)
        Me.Label109.TabIndex = 120
        Me.Label109.Text = " フィードバック"
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button21.Location = New System.Drawing.Point(29, 25)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(91, 20)
        Me.Button21.TabIndex = 105
        Me.Button21.Text = "指標零"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label92.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label92.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label92.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label92.Location = New System.Drawing.Point(127, 25)
        Me.Label92.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(289, 10)
        Me.Label92.TabIndex = 111
        Me.Label92.Text = "指標零の転位係数を転位係数にフィードバックします"
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.White
        Me.TextBox33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox33.Enabled = False
        Me.TextBox33.Location = New System.Drawing.Point(171, 184)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(62, 19)
        Me.TextBox33.TabIndex = 100
        Me.TextBox33.Text = "0.071"
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Navy
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label106.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label106.Location = New System.Drawing.Point(-2, 0)
        Me.Label106.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(155, 23)
        Me.Label106.TabIndex = 117
        Me.Label106.Text = "　指標零とする転位係数"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox23
        '
        Me.TextBox23.BackColor = System.Drawing.Color.White
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(171, 39)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(62, 19)
        Me.TextBox23.TabIndex = 100
        Me.TextBox23.Text = "-5.116"
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label93.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label93.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label93.Location = New System.Drawing.Point(26, 187)
        Me.Label93.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(152, 16)
        Me.Label93.TabIndex = 99
        Me.Label93.Text = "【指標零の転位係数】 歯車２"
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label94.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label94.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label94.Location = New System.Drawing.Point(26, 44)
        Me.Label94.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(165, 14)
        Me.Label94.TabIndex = 99
        Me.Label94.Text = "【指標零の転位係数】 歯車１"
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label95)
        Me.Panel33.Controls.Add(Me.Label96)
        Me.Panel33.Controls.Add(Me.Label97)
        Me.Panel33.Controls.Add(Me.Label71)
        Me.Panel33.Controls.Add(Me.TextBox32)
        Me.Panel33.Controls.Add(Me.Label100)
        Me.Panel33.Controls.Add(Me.TextBox34)
        Me.Panel33.Controls.Add(Me.Label73)
        Me.Panel33.Controls.Add(Me.Label102)
        Me.Panel33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel33.ForeColor = System.Drawing.Color.White
        Me.Panel33.Location = New System.Drawing.Point(511, 169)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(478, 91)
        Me.Panel33.TabIndex = 140
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label95.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label95.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label95.Location = New System.Drawing.Point(322, 50)
        Me.Label95.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(165, 14)
        Me.Label95.TabIndex = 109
        Me.Label95.Text = "切り下げ防止の条件"
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label96.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label96.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label96.Location = New System.Drawing.Point(322, 33)
        Me.Label96.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(165, 14)
        Me.Label96.TabIndex = 108
        Me.Label96.Text = "切り下げ防止の条件"
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label97.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(280, 33)
        Me.Label97.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(34, 15)
        Me.Label97.TabIndex = 106
        Me.Label97.Text = "　≦0"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label71.Cursor = System.Windows.Forms.Cursors.Default
    End Sub
End Class
