Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form

#Region " 構造 "


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label17
        '
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(228, 17)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(121, 19)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "【入力及計算結果】"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Navy
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label16.Location = New System.Drawing.Point(147, 17)
        Me.Label16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 19)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "【３諸元選定】"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Navy
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(14, 123)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 19)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "歯直角モジュール"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Navy
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(14, 104)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 19)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "設計基準点"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Navy
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(14, 84)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 19)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "設計基準面"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Navy
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(14, 65)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 19)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "回転比"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Navy
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(14, 47)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 19)
        Me.Label8.TabIndex = 29
        Me.Label8.Text = "軸間距離"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Navy
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(116, 124)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 19)
        Me.Label23.TabIndex = 51
        Me.Label23.Text = "ｍｎ(mm)"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Maroon
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label86)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel1.ForeColor = System.Drawing.Color.Yellow
        Me.Panel1.Location = New System.Drawing.Point(2, 129)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(205, 179)
        Me.Panel1.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Olive
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Yellow
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(49, 52)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 37)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = " 計算 "
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Maroon
        Me.Label86.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label86.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Yellow
        Me.Label86.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label86.Location = New System.Drawing.Point(50, 110)
        Me.Label86.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(184, 58)
        Me.Label86.TabIndex = 37
        Me.Label86.Text = "●歯数を整数化し，選定諸" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　元として再設計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●モジュールを標準化し，" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　選定諸元として再設計"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Maroon
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(0, 4)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(142, 20)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = " ２．諸元Ⅱの設計"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Maroon
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(22, 30)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 19)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "①　３諸元の選定と入力"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Maroon
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(22, 53)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 19)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "②"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Maroon
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Yellow
        Me.Label25.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label25.Location = New System.Drawing.Point(22, 92)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(62, 19)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "③　微調"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Maroon
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel8.Controls.Add(Me.Label27)
        Me.Panel8.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel8.Location = New System.Drawing.Point(2, 309)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(205, 72)
        Me.Panel8.TabIndex = 15
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Maroon
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Yellow
        Me.Label27.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label27.Location = New System.Drawing.Point(-1, 6)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(142, 19)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = " ３．諸元Ⅲの設計"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Maroon
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel7.Location = New System.Drawing.Point(3, 72)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(204, 57)
        Me.Panel7.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Maroon
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Yellow
        Me.Label7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label7.Location = New System.Drawing.Point(-1, 6)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(142, 19)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = " １．諸元Ⅰの設計"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Red
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label125)
        Me.Panel3.Controls.Add(Me.Button6)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(997, 63)
        Me.Panel3.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Red
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label1.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(233, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "(設計プロセス)"
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.Red
        Me.Label125.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label125.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Yellow
        Me.Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label125.Location = New System.Drawing.Point(4, 9)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(359, 43)
        Me.Label125.TabIndex = 8
        Me.Label125.Text = "基本諸元設計"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Navy
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Yellow
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(870, 9)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 27)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Back　ホームへ"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Navy
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.TextBox3)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel2.Location = New System.Drawing.Point(205, 72)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(795, 57)
        Me.Panel2.TabIndex = 10
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Navy
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(631, 8)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(47, 19)
        Me.Label53.TabIndex = 42
        Me.Label53.Text = "(1～3)"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Navy
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(118, 6)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 19)
        Me.Label41.TabIndex = 39
        Me.Label41.Text = "Σ(ﾟ)"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Enabled = False
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(233, 7)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(44, 19)
        Me.TextBox1.TabIndex = 32
        Me.TextBox1.Text = "90"
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Navy
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label43.Location = New System.Drawing.Point(485, 7)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(47, 19)
        Me.Label43.TabIndex = 41
        Me.Label43.Text = "Z1"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Navy
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label42.Location = New System.Drawing.Point(118, 28)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(47, 19)
        Me.Label42.TabIndex = 40
        Me.Label42.Text = "αｎ(ﾟ)"
        '
        'TextBox3
        '
        Me.TextBox3.AllowDrop = True
        Me.TextBox3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.TextBox3.CausesValidation = False
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3.Location = New System.Drawing.Point(576, 4)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(44, 19)
        Me.TextBox3.TabIndex = 36
        Me.TextBox3.Text = "1"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.Enabled = False
        Me.TextBox2.Location = New System.Drawing.Point(233, 25)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(44, 19)
        Me.TextBox2.TabIndex = 35
        Me.TextBox2.Text = "20"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Navy
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(384, 6)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 16)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "ウォーム条数"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Navy
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(20, 27)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(139, 19)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "歯直角圧力角"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Navy
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(20, 10)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(35, 19)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "軸角"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl1.Location = New System.Drawing.Point(0, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1019, 714)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel32)
        Me.TabPage1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1011, 688)
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = "基本諸元表"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel32
        '
        Me.Panel32.AllowDrop = True
        Me.Panel32.AutoScroll = True
        Me.Panel32.BackColor = System.Drawing.Color.Silver
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel32.Controls.Add(Me.Panel34)
        Me.Panel32.Controls.Add(Me.Panel35)
        Me.Panel32.Controls.Add(Me.Panel36)
        Me.Panel32.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel32.ForeColor = System.Drawing.Color.White
        Me.Panel32.Location = New System.Drawing.Point(0, 0)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(1010, 599)
        Me.Panel32.TabIndex = 62
        Me.Panel32.TabStop = True
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Navy
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.Button74)
        Me.Panel34.Controls.Add(Me.Button38)
        Me.Panel34.Controls.Add(Me.Button16)
        Me.Panel34.Controls.Add(Me.Button36)
        Me.Panel34.Controls.Add(Me.TextBox77)
        Me.Panel34.Controls.Add(Me.Label129)
        Me.Panel34.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel34.Location = New System.Drawing.Point(3, 83)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(325, 500)
        Me.Panel34.TabIndex = 48
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Navy
        Me.Button74.ForeColor = System.Drawing.Color.White
        Me.Button74.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button74.Location = New System.Drawing.Point(170, 24)
        Me.Button74.Margin = New System.Windows.Forms.Padding(0)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(80, 18)
        Me.Button74.TabIndex = 83
        Me.Button74.Text = "プレビュー"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Navy
        Me.Button38.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button38.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.Yellow
        Me.Button38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button38.Location = New System.Drawing.Point(7, 24)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(84, 18)
        Me.Button38.TabIndex = 85
        Me.Button38.Text = "保存"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Navy
        Me.Button16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Yellow
        Me.Button16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button16.Location = New System.Drawing.Point(89, 24)
        Me.Button16.Margin = New System.Windows.Forms.Padding(0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(81, 18)
        Me.Button16.TabIndex = 82
        Me.Button16.Text = "印刷"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Green
        Me.Button36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.Yellow
        Me.Button36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button36.Location = New System.Drawing.Point(250, 24)
        Me.Button36.Margin = New System.Windows.Forms.Padding(0)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(59, 18)
        Me.Button36.TabIndex = 83
        Me.Button36.Text = "コピー"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'TextBox77
        '
        Me.TextBox77.AllowDrop = True
        Me.TextBox77.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox77.Location = New System.Drawing.Point(7, 42)
        Me.TextBox77.Multiline = True
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox77.Size = New System.Drawing.Size(302, 442)
        Me.TextBox77.TabIndex = 50
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.Navy
        Me.Label129.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label129.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Yellow
        Me.Label129.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label129.Location = New System.Drawing.Point(4, 2)
        Me.Label129.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(143, 19)
        Me.Label129.TabIndex = 29
        Me.Label129.Text = " 基本諸元表"
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.Navy
        Me.Panel35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel35.Location = New System.Drawing.Point(328, 83)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(675, 500)
        Me.Panel35.TabIndex = 47
        '
        'Panel36
        '
        Me.Panel36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel36.Controls.Add(Me.Label85)
        Me.Panel36.Controls.Add(Me.Button43)
        Me.Panel36.Controls.Add(Me.Label131)
        Me.Panel36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel36.Location = New System.Drawing.Point(3, 3)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(1000, 63)
        Me.Panel36.TabIndex = 8
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label85.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label85.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label85.Location = New System.Drawing.Point(216, 22)
        Me.Label85.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(457, 19)
        Me.Label85.TabIndex = 30
        Me.Label85.Text = " ※基本諸元設計の確定ボタンが押され基本諸元が確定すると表示されます．"
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Navy
        Me.Button43.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.Yellow
        Me.Button43.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button43.Location = New System.Drawing.Point(855, 9)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(110, 27)
        Me.Button43.TabIndex = 7
        Me.Button43.Text = "Back　ホームへ"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label131.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label131.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Olive
        Me.Label131.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label131.Location = New System.Drawing.Point(4, 9)
        Me.Label131.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(224, 43)
        Me.Label131.TabIndex = 6
        Me.Label131.Text = " 基本諸元表"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel22)
        Me.TabPage4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1011, 688)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "設計補助"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Me.Panel22.AllowDrop = True
        Me.Panel22.AutoScroll = True
        Me.Panel22.BackColor = System.Drawing.Color.Silver
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel22.Controls.Add(Me.Panel29)
        Me.Panel22.Controls.Add(Me.Panel27)
        Me.Panel22.Controls.Add(Me.Panel26)
        Me.Panel22.Controls.Add(Me.Panel24)
        Me.Panel22.Controls.Add(Me.Panel25)
        Me.Panel22.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel22.ForeColor = System.Drawing.Color.White
        Me.Panel22.Location = New System.Drawing.Point(0, 0)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(1013, 599)
        Me.Panel22.TabIndex = 60
        Me.Panel22.TabStop = True
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Navy
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel29.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel29.Location = New System.Drawing.Point(3, 318)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(502, 274)
        Me.Panel29.TabIndex = 56
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Navy
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel27.Controls.Add(Me.TextBox48)
        Me.Panel27.Controls.Add(Me.TextBox50)
        Me.Panel27.Controls.Add(Me.TextBox51)
        Me.Panel27.Controls.Add(Me.Label119)
        Me.Panel27.Controls.Add(Me.Button18)
        Me.Panel27.Controls.Add(Me.Label36)
        Me.Panel27.Controls.Add(Me.Button20)
        Me.Panel27.Controls.Add(Me.TextBox36)
        Me.Panel27.Controls.Add(Me.Label118)
        Me.Panel27.Controls.Add(Me.Label117)
        Me.Panel27.Controls.Add(Me.Label121)
        Me.Panel27.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel27.Location = New System.Drawing.Point(3, 216)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(502, 102)
        Me.Panel27.TabIndex = 55
        '
        'TextBox48
        '
        Me.TextBox48.BackColor = System.Drawing.Color.White
        Me.TextBox48.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox48.Location = New System.Drawing.Point(246, 57)
        Me.TextBox48.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(44, 19)
        Me.TextBox48.TabIndex = 72
        Me.TextBox48.Text = "0"
        '
        'TextBox50
        '
        Me.TextBox50.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox50.Location = New System.Drawing.Point(290, 57)
        Me.TextBox50.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(44, 19)
        Me.TextBox50.TabIndex = 73
        Me.TextBox50.Text = "0"
        '
        'TextBox51
        '
        Me.TextBox51.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox51.Location = New System.Drawing.Point(334, 57)
        Me.TextBox51.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(44, 19)
        Me.TextBox51.TabIndex = 74
        Me.TextBox51.Text = "0"
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Navy
        Me.Label119.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label119.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label119.Location = New System.Drawing.Point(71, 40)
        Me.Label119.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(46, 14)
        Me.Label119.TabIndex = 81
        Me.Label119.Text = "度"
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button18.Location = New System.Drawing.Point(130, 56)
        Me.Button18.Margin = New System.Windows.Forms.Padding(0)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(50, 20)
        Me.Button18.TabIndex = 82
        Me.Button18.Text = "←変換"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Navy
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Yellow
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(5, 12)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(86, 23)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "角度変換"
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button20.ForeColor = System.Drawing.Color.Black
        Me.Button20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button20.Location = New System.Drawing.Point(180, 56)
        Me.Button20.Margin = New System.Windows.Forms.Padding(0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(50, 20)
        Me.Button20.TabIndex = 83
        Me.Button20.Text = "変換→"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'TextBox36
        '
        Me.TextBox36.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox36.Location = New System.Drawing.Point(73, 57)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(44, 19)
        Me.TextBox36.TabIndex = 39
        Me.TextBox36.Text = "0"
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Navy
        Me.Label118.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label118.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label118.Location = New System.Drawing.Point(291, 40)
        Me.Label118.Margin = New System.Windows.Forms.Padding(0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(43, 19)
        Me.Label118.TabIndex = 82
        Me.Label118.Text = "分"
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Navy
        Me.Label117.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label117.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label117.Location = New System.Drawing.Point(336, 40)
        Me.Label117.Margin = New System.Windows.Forms.Padding(0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(43, 19)
        Me.Label117.TabIndex = 83
        Me.Label117.Text = "秒"
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Navy
        Me.Label121.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label121.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label121.Location = New System.Drawing.Point(247, 40)
        Me.Label121.Margin = New System.Windows.Forms.Padding(0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(43, 19)
        Me.Label121.TabIndex = 49
        Me.Label121.Text = "度"
        '
        'Panel26
        '
        Me.Panel26.BackColor = System.Drawing.Color.Navy
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel26.Location = New System.Drawing.Point(511, 69)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(495, 523)
        Me.Panel26.TabIndex = 54
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Navy
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel24.Controls.Add(Me.Label35)
        Me.Panel24.Controls.Add(Me.Label115)
        Me.Panel24.Controls.Add(Me.Label116)
        Me.Panel24.Controls.Add(Me.Button26)
        Me.Panel24.Controls.Add(Me.Label122)
        Me.Panel24.Controls.Add(Me.TextBox35)
        Me.Panel24.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel24.ForeColor = System.Drawing.Color.Yellow
        Me.Panel24.Location = New System.Drawing.Point(3, 69)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(502, 147)
        Me.Panel24.TabIndex = 51
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Red
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Yellow
        Me.Label35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label35.Location = New System.Drawing.Point(75, 100)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(60, 19)
        Me.Label35.TabIndex = 85
        Me.Label35.Text = "軸間距離"
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Navy
        Me.Label115.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label115.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label115.Location = New System.Drawing.Point(193, 103)
        Me.Label115.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(90, 19)
        Me.Label115.TabIndex = 32
        Me.Label115.Text = "(１～1000mm)"
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Navy
        Me.Label116.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label116.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label116.Location = New System.Drawing.Point(25, 42)
        Me.Label116.Margin = New System.Windows.Forms.Padding(0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(424, 40)
        Me.Label116.TabIndex = 29
        Me.Label116.Text = "■下記テキストに軸間距離を記入しボタンを押すと，回転比が一定で，歯車の大きさがこの軸間距離になるようにスケーリングされます．変化する諸元は，軸間距離，基" & _
            "準点の位置，歯直角モジュールそして歯幅です．設計基準面の角度は一定です．"
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Maroon
        Me.Button26.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.Yellow
        Me.Button26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button26.Location = New System.Drawing.Point(302, 95)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(118, 27)
        Me.Button26.TabIndex = 33
        Me.Button26.Text = "ＧＯ"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.Navy
        Me.Label122.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label122.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Yellow
        Me.Label122.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label122.Location = New System.Drawing.Point(5, 6)
        Me.Label122.Margin = New System.Windows.Forms.Padding(0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(176, 19)
        Me.Label122.TabIndex = 31
        Me.Label122.Text = "オートスケーリング"
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.White
        Me.TextBox35.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TextBox35.Location = New System.Drawing.Point(142, 100)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(44, 19)
        Me.TextBox35.TabIndex = 38
        Me.TextBox35.Text = "50"
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Blue
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel25.Controls.Add(Me.Button31)
        Me.Panel25.Controls.Add(Me.Label128)
        Me.Panel25.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Panel25.Location = New System.Drawing.Point(1, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(1005, 63)
        Me.Panel25.TabIndex = 52
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Navy
        Me.Button31.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Yellow
        Me.Button31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button31.Location = New System.Drawing.Point(871, 9)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(100, 27)
        Me.Button31.TabIndex = 9
        Me.Button31.Text = "Back　ホームへ"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.Blue
        Me.Label128.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label128.Font = New System.Drawing.Font("ＤＦ行書体", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Yellow
        Me.Label128.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label128.Location = New System.Drawing.Point(4, 9)
        Me.Label128.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(447, 43)
        Me.Label128.TabIndex = 6
        Me.Label128.Text = "補助"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel30)
        Me.TabPage5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
    End Sub


#End Region

End Class
