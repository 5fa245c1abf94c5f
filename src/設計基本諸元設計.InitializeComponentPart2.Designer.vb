Partial Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()


        Me.Label139.BackColor = System.Drawing.Color.Navy
        Me.Label139.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label139.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label139.Location = New System.Drawing.Point(120, 28)
        Me.Label139.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(71, 19)
        Me.Label139.TabIndex = 43
        Me.Label139.Text = "c01(mm)"
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Navy
        Me.Label145.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label145.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label145.Location = New System.Drawing.Point(120, 9)
        Me.Label145.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(71, 19)
        Me.Label145.TabIndex = 38
        Me.Label145.Text = "b1(mm)"
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.Navy
        Me.Label140.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label140.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label140.Location = New System.Drawing.Point(19, 28)
        Me.Label140.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(115, 19)
        Me.Label140.TabIndex = 39
        Me.Label140.Text = "バックラッシュ１"
        '
        'TextBox9
        '
        Me.TextBox9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox9.Location = New System.Drawing.Point(227, 22)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(44, 19)
        Me.TextBox9.TabIndex = 40
        Me.TextBox9.Text = "0.05"
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.Navy
        Me.Label146.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label146.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label146.Location = New System.Drawing.Point(21, 9)
        Me.Label146.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(115, 19)
        Me.Label146.TabIndex = 31
        Me.Label146.Text = "歯幅１"
        '
        'TextBox11
        '
        Me.TextBox11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox11.Location = New System.Drawing.Point(227, 6)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(44, 19)
        Me.TextBox11.TabIndex = 32
        Me.TextBox11.Text = "30"
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel28.Controls.Add(Me.TextBox39)
        Me.Panel28.Controls.Add(Me.Label38)
        Me.Panel28.Controls.Add(Me.Label31)
        Me.Panel28.Controls.Add(Me.TextBox14)
        Me.Panel28.Controls.Add(Me.TextBox42)
        Me.Panel28.Controls.Add(Me.Label90)
        Me.Panel28.Controls.Add(Me.Label99)
        Me.Panel28.Controls.Add(Me.TextBox18)
        Me.Panel28.Controls.Add(Me.Label130)
        Me.Panel28.Controls.Add(Me.Label132)
        Me.Panel28.Controls.Add(Me.Label97)
        Me.Panel28.Controls.Add(Me.Label133)
        Me.Panel28.Controls.Add(Me.Label134)
        Me.Panel28.Controls.Add(Me.Label101)
        Me.Panel28.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel28.Location = New System.Drawing.Point(205, 474)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(399, 113)
        Me.Panel28.TabIndex = 108
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.Silver
        Me.TextBox39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox39.Enabled = False
        Me.TextBox39.ForeColor = System.Drawing.Color.Black
        Me.TextBox39.Location = New System.Drawing.Point(345, 6)
        Me.TextBox39.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(44, 19)
        Me.TextBox39.TabIndex = 98
        Me.TextBox39.Text = "-0.01"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label38.Location = New System.Drawing.Point(322, 52)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 19)
        Me.Label38.TabIndex = 111
        Me.Label38.Text = "控"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(322, 9)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(22, 19)
        Me.Label31.TabIndex = 103
        Me.Label31.Text = "控"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox14.ForeColor = System.Drawing.Color.Black
        Me.TextBox14.Location = New System.Drawing.Point(207, 5)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(44, 19)
        Me.TextBox14.TabIndex = 40
        Me.TextBox14.Text = "0"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.Silver
        Me.TextBox42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox42.Enabled = False
        Me.TextBox42.ForeColor = System.Drawing.Color.Black
        Me.TextBox42.Location = New System.Drawing.Point(345, 49)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(44, 19)
        Me.TextBox42.TabIndex = 98
        Me.TextBox42.Text = "0.2"
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label90.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label90.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label90.Location = New System.Drawing.Point(252, 8)
        Me.Label90.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(74, 18)
        Me.Label90.TabIndex = 48
        Me.Label90.Text = "(-0.3～0.3)"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label99.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label99.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(19, 8)
        Me.Label99.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(115, 17)
        Me.Label99.TabIndex = 47
        Me.Label99.Text = "軸間加工誤差係数１"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox18.ForeColor = System.Drawing.Color.Black
        Me.TextBox18.Location = New System.Drawing.Point(207, 49)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(44, 19)
        Me.TextBox18.TabIndex = 40
        Me.TextBox18.Text = "0"
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label130.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label130.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Black
        Me.Label130.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label130.Location = New System.Drawing.Point(252, 52)
        Me.Label130.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(67, 14)
        Me.Label130.TabIndex = 46
        Me.Label130.Text = "(-1～1)"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label132.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label132.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label132.Location = New System.Drawing.Point(32, 69)
        Me.Label132.Margin = New System.Windows.Forms.Padding(0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(154, 12)
        Me.Label132.TabIndex = 110
        Me.Label132.Text = "（＋でバックラッシュ増加）"
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label97.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label97.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label97.Location = New System.Drawing.Point(32, 24)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(136, 16)
        Me.Label97.TabIndex = 48
        Me.Label97.Text = "（－でバックラッシュ増加）"
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label133.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label133.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Black
        Me.Label133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label133.Location = New System.Drawing.Point(148, 52)
        Me.Label133.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(87, 19)
        Me.Label133.TabIndex = 43
        Me.Label133.Text = "Δａ1(mm)"
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label134.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label134.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label134.Location = New System.Drawing.Point(19, 52)
        Me.Label134.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(168, 19)
        Me.Label134.TabIndex = 39
        Me.Label134.Text = "軸間組立誤差１"
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label101.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label101.Location = New System.Drawing.Point(147, 9)
        Me.Label101.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(88, 19)
        Me.Label101.TabIndex = 43
        Me.Label101.Text = "Δx1(mm)"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Button23)
        Me.Panel10.Controls.Add(Me.Button19)
        Me.Panel10.Controls.Add(Me.Label37)
        Me.Panel10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel10.Location = New System.Drawing.Point(2, 381)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(204, 93)
        Me.Panel10.TabIndex = 16
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button23.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.Black
        Me.Button23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button23.Location = New System.Drawing.Point(29, 46)
        Me.Button23.Margin = New System.Windows.Forms.Padding(0)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(164, 19)
        Me.Button23.TabIndex = 76
        Me.Button23.Text = "※補助－転位０"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button19.Location = New System.Drawing.Point(29, 25)
        Me.Button19.Margin = New System.Windows.Forms.Padding(0)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(164, 21)
        Me.Button19.TabIndex = 69
        Me.Button19.Text = "※補助－転位係数控と入替"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label37.Location = New System.Drawing.Point(-1, 5)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(142, 20)
        Me.Label37.TabIndex = 28
        Me.Label37.Text = " ４．諸元Ⅳの設計"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Navy
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Panel21)
        Me.Panel5.Controls.Add(Me.Label104)
        Me.Panel5.Controls.Add(Me.Label102)
        Me.Panel5.Controls.Add(Me.Panel18)
        Me.Panel5.Controls.Add(Me.Label82)
        Me.Panel5.Controls.Add(Me.Label64)
        Me.Panel5.Controls.Add(Me.Button10)
        Me.Panel5.Controls.Add(Me.Button4)
        Me.Panel5.Controls.Add(Me.Label81)
        Me.Panel5.Controls.Add(Me.Label80)
        Me.Panel5.Controls.Add(Me.Label79)
        Me.Panel5.Controls.Add(Me.Label78)
        Me.Panel5.Controls.Add(Me.Label77)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label49)
        Me.Panel5.Controls.Add(Me.Label48)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.TextBox19)
        Me.Panel5.Controls.Add(Me.TextBox20)
        Me.Panel5.Controls.Add(Me.TextBox8)
        Me.Panel5.Controls.Add(Me.TextBox7)
        Me.Panel5.Controls.Add(Me.TextBox6)
        Me.Panel5.Controls.Add(Me.TextBox5)
        Me.Panel5.Controls.Add(Me.TextBox4)
        Me.Panel5.Controls.Add(Me.Button12)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Button11)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel5.Location = New System.Drawing.Point(206, 129)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(794, 179)
        Me.Panel5.TabIndex = 12
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Navy
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel21.Controls.Add(Me.CheckBox5)
        Me.Panel21.Controls.Add(Me.CheckBox4)
        Me.Panel21.Controls.Add(Me.CheckBox3)
        Me.Panel21.Controls.Add(Me.CheckBox2)
        Me.Panel21.Controls.Add(Me.CheckBox1)
        Me.Panel21.Controls.Add(Me.Label18)
        Me.Panel21.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel21.Location = New System.Drawing.Point(166, 45)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(24, 98)
        Me.Panel21.TabIndex = 97
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox5.Location = New System.Drawing.Point(3, 76)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox5.TabIndex = 67
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox4.Location = New System.Drawing.Point(3, 57)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox4.TabIndex = 66
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox3.Location = New System.Drawing.Point(3, 38)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox3.TabIndex = 65
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox2.Location = New System.Drawing.Point(3, 18)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox2.TabIndex = 64
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CheckBox1.Location = New System.Drawing.Point(3, 1)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox1.TabIndex = 63
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label18.Location = New System.Drawing.Point(-3, 35)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 73)
        Me.Label18.TabIndex = 90
        Me.Label18.Text = "　　"
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label104.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label104.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Blue
        Me.Label104.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label104.Location = New System.Drawing.Point(189, 82)
        Me.Label104.Margin = New System.Windows.Forms.Padding(0)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(17, 61)
        Me.Label104.TabIndex = 68
        Me.Label104.Text = "組合せ不可"
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Navy
        Me.Label102.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label102.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label102.Location = New System.Drawing.Point(116, 104)
        Me.Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(49, 19)
        Me.Label102.TabIndex = 81
        Me.Label102.Text = "ＸP(mm)　"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel18.Controls.Add(Me.TextBox29)
        Me.Panel18.Controls.Add(Me.TextBox28)
        Me.Panel18.Controls.Add(Me.TextBox26)
        Me.Panel18.Controls.Add(Me.TextBox27)
        Me.Panel18.Controls.Add(Me.TextBox24)
        Me.Panel18.Controls.Add(Me.TextBox23)
        Me.Panel18.Controls.Add(Me.TextBox22)
        Me.Panel18.Controls.Add(Me.TextBox21)
        Me.Panel18.Controls.Add(Me.TextBox25)
        Me.Panel18.Controls.Add(Me.TextBox30)
        Me.Panel18.Controls.Add(Me.Label61)
        Me.Panel18.Controls.Add(Me.Label69)
        Me.Panel18.Controls.Add(Me.Label68)
        Me.Panel18.Controls.Add(Me.Label67)
        Me.Panel18.Controls.Add(Me.Label66)
        Me.Panel18.Controls.Add(Me.Label65)
        Me.Panel18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel18.Location = New System.Drawing.Point(635, 26)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(144, 129)
        Me.Panel18.TabIndex = 44
        '
        'TextBox29
        '
        Me.TextBox29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox29.Enabled = False
        Me.TextBox29.Location = New System.Drawing.Point(86, 40)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(44, 19)
        Me.TextBox29.TabIndex = 78
        '
        'TextBox28
        '
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox28.Enabled = False
        Me.TextBox28.Location = New System.Drawing.Point(86, 59)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(44, 19)
        Me.TextBox28.TabIndex = 79
        '
        'TextBox26
        '
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox26.Enabled = False
        Me.TextBox26.Location = New System.Drawing.Point(86, 96)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(44, 19)
        Me.TextBox26.TabIndex = 81
        '
        'TextBox27
        '
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox27.Enabled = False
        Me.TextBox27.Location = New System.Drawing.Point(86, 77)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(44, 19)
        Me.TextBox27.TabIndex = 80
        '
        'TextBox24
        '
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox24.Enabled = False
        Me.TextBox24.Location = New System.Drawing.Point(6, 40)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(44, 19)
        Me.TextBox24.TabIndex = 73
        '
        'TextBox23
        '
        Me.TextBox23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox23.Enabled = False
        Me.TextBox23.Location = New System.Drawing.Point(6, 59)
        Me.TextBox23.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(44, 19)
        Me.TextBox23.TabIndex = 74
        '
        'TextBox22
        '
        Me.TextBox22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox22.Enabled = False
        Me.TextBox22.Location = New System.Drawing.Point(6, 77)
        Me.TextBox22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(44, 19)
        Me.TextBox22.TabIndex = 75
        '
        'TextBox21
        '
        Me.TextBox21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox21.Enabled = False
        Me.TextBox21.Location = New System.Drawing.Point(6, 96)
        Me.TextBox21.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(44, 19)
        Me.TextBox21.TabIndex = 76
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(6, 22)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(44, 19)
        Me.TextBox25.TabIndex = 72
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox30.Enabled = False
        Me.TextBox30.Location = New System.Drawing.Point(86, 22)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(44, 19)
        Me.TextBox30.TabIndex = 77
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label61.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label61.Enabled = False
        Me.Label61.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Navy
        Me.Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label61.Location = New System.Drawing.Point(4, 2)
        Me.Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(126, 22)
        Me.Label61.TabIndex = 36
        Me.Label61.Text = "【再設定範囲の候補】"
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label69.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label69.Enabled = False
        Me.Label69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Navy
        Me.Label69.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label69.Location = New System.Drawing.Point(57, 99)
        Me.Label69.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(31, 19)
        Me.Label69.TabIndex = 86
        Me.Label69.Text = "～"
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label68.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label68.Enabled = False
        Me.Label68.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Navy
        Me.Label68.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label68.Location = New System.Drawing.Point(57, 82)
        Me.Label68.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(31, 19)
        Me.Label68.TabIndex = 85
        Me.Label68.Text = "～"
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label67.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label67.Enabled = False
        Me.Label67.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Navy
        Me.Label67.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label67.Location = New System.Drawing.Point(57, 61)
        Me.Label67.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(31, 19)
        Me.Label67.TabIndex = 84
        Me.Label67.Text = "～"
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label66.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label66.Enabled = False
        Me.Label66.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Navy
        Me.Label66.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label66.Location = New System.Drawing.Point(57, 43)
        Me.Label66.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(31, 19)
        Me.Label66.TabIndex = 83
        Me.Label66.Text = "～"
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label65.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label65.Enabled = False
        Me.Label65.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Navy
        Me.Label65.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label65.Location = New System.Drawing.Point(57, 23)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(31, 19)
        Me.Label65.TabIndex = 82
        Me.Label65.Text = "～"
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Navy
        Me.Label82.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label82.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label82.Location = New System.Drawing.Point(114, 83)
        Me.Label82.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(43, 19)
        Me.Label82.TabIndex = 89
        Me.Label82.Text = "βP(ﾟ)"
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Navy
        Me.Label64.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label64.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label64.Location = New System.Drawing.Point(419, 105)
        Me.Label64.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(147, 19)
        Me.Label64.TabIndex = 71
        Me.Label64.Text = "＝歯車１のピッチ円半径"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button10.Location = New System.Drawing.Point(358, 84)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(50, 20)
        Me.Button10.TabIndex = 63
        Me.Button10.Text = "←変換"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(358, 66)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 20)
        Me.Button4.TabIndex = 62
        Me.Button4.Text = "←変換"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Navy
        Me.Label81.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label81.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label81.Location = New System.Drawing.Point(278, 124)
        Me.Label81.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(290, 19)
        Me.Label81.TabIndex = 67
        Me.Label81.Text = "(0.001～300) (a×0.001～a×0.3)(ＸP×0.01～ＸＰ×0.5)"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Navy
        Me.Label80.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label80.Location = New System.Drawing.Point(278, 104)
        Me.Label80.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(149, 19)
        Me.Label80.TabIndex = 66
        Me.Label80.Text = "(0.1～600) (a×0.1～a×0.6)"
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Navy
        Me.Label79.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label79.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label79.Location = New System.Drawing.Point(278, 85)
        Me.Label79.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(99, 19)
        Me.Label79.TabIndex = 65
        Me.Label79.Text = "(60～89.5)"
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Navy
        Me.Label78.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label78.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label78.Location = New System.Drawing.Point(278, 68)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(99, 19)
        Me.Label78.TabIndex = 64
        Me.Label78.Text = "(10～100)"
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Navy
        Me.Label77.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label77.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label77.Location = New System.Drawing.Point(278, 50)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(99, 19)
        Me.Label77.TabIndex = 63
        Me.Label77.Text = "(1～1000)"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Navy
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(14, 17)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 19)
        Me.Label3.TabIndex = 53
        Me.Label3.Text = "【主要５諸元】"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Navy
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label49.Location = New System.Drawing.Point(523, 86)
        Me.Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(97, 30)
        Me.Label49.TabIndex = 69
        Me.Label49.Text = "【ウォーム進み角，ホイールねじれ角】　"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Navy
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label48.Location = New System.Drawing.Point(523, 67)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(97, 19)
        Me.Label48.TabIndex = 68
        Me.Label48.Text = "【ホイール歯数 Z2】"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Navy
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(116, 65)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 19)
        Me.Label20.TabIndex = 48
        Me.Label20.Text = "ｉ"
        '
        'TextBox19
        '
        Me.TextBox19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox19.Location = New System.Drawing.Point(472, 65)
        Me.TextBox19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(44, 19)
        Me.TextBox19.TabIndex = 66
        Me.TextBox19.Text = "20"
        '
        'TextBox20
        '
        Me.TextBox20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox20.Location = New System.Drawing.Point(472, 83)
        Me.TextBox20.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(44, 19)
        Me.TextBox20.TabIndex = 67
        Me.TextBox20.Text = "4.32"
        '
        'TextBox8
        '
        Me.TextBox8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox8.Location = New System.Drawing.Point(227, 120)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(44, 19)
        Me.TextBox8.TabIndex = 42
        Me.TextBox8.Text = "3"
        '
        'TextBox7
        '
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox7.Location = New System.Drawing.Point(227, 101)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(44, 19)
        Me.TextBox7.TabIndex = 41
        Me.TextBox7.Text = "19.915"
        '
        'TextBox6
        '
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox6.Location = New System.Drawing.Point(227, 82)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(44, 19)
        Me.TextBox6.TabIndex = 40
        Me.TextBox6.Text = "85.68"
        '
        'TextBox5
        '
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5.Location = New System.Drawing.Point(227, 65)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(44, 19)
        Me.TextBox5.TabIndex = 39
        Me.TextBox5.Text = "20"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4.Location = New System.Drawing.Point(227, 47)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(44, 19)
        Me.TextBox4.TabIndex = 38
        Me.TextBox4.Text = "50"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button12.Location = New System.Drawing.Point(416, 83)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(50, 20)
        Me.Button12.TabIndex = 65
        Me.Button12.Text = "変換→"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Navy
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(116, 48)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 19)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "ａ(mm)　"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button11.Location = New System.Drawing.Point(416, 65)
        Me.Button11.Margin = New System.Windows.Forms.Padding(0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(50, 20)
        Me.Button11.TabIndex = 64
        Me.Button11.Text = "変換→"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Navy
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
    End Sub

End Class
