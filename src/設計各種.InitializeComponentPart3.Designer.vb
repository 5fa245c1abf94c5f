Partial Class 設計各種
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計各種))
        Label71.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label71.ForeColor = System.Drawing.Color.Black
        Label71.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label71.Location = New System.Drawing.Point(25, 33)
        Label71.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(165, 14)
        Label71.TabIndex = 95
        Label71.Text = "【切り下げ指標 】 ウォーム"
        TextBox32.BackColor = System.Drawing.Color.White
        TextBox32.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox32.Enabled = False
        TextBox32.Location = New System.Drawing.Point(197, 28)
        TextBox32.Name = "TextBox32"
        TextBox32.Size = New System.Drawing.Size(62, 19)
        TextBox32.TabIndex = 96
        TextBox32.Text = "-5.116"
        Label100.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label100.Cursor = System.Windows.Forms.Cursors.Default
        Label100.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label100.ForeColor = System.Drawing.Color.Black
        Label100.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label100.Location = New System.Drawing.Point(280, 51)
        Label100.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label100.Name = "Label100"
        Label100.Size = New System.Drawing.Size(34, 15)
        Label100.TabIndex = 107
        Label100.Text = "　≦0"
        TextBox34.BackColor = System.Drawing.Color.White
        TextBox34.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox34.Enabled = False
        TextBox34.Location = New System.Drawing.Point(197, 47)
        TextBox34.Name = "TextBox34"
        TextBox34.Size = New System.Drawing.Size(62, 19)
        TextBox34.TabIndex = 98
        TextBox34.Text = "0.071"
        Label73.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label73.Cursor = System.Windows.Forms.Cursors.Default
        Label73.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label73.ForeColor = System.Drawing.Color.Black
        Label73.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label73.Location = New System.Drawing.Point(25, 52)
        Label73.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label73.Name = "Label73"
        Label73.Size = New System.Drawing.Size(165, 14)
        Label73.TabIndex = 97
        Label73.Text = "【切り下げ指標 】 ホイール"
        Label102.BackColor = System.Drawing.Color.Navy
        Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label102.Cursor = System.Windows.Forms.Cursors.Default
        Label102.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label102.ForeColor = System.Drawing.Color.White
        Label102.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label102.Location = New System.Drawing.Point(-2, 0)
        Label102.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label102.Name = "Label102"
        Label102.Size = New System.Drawing.Size(150, 23)
        Label102.TabIndex = 87
        Label102.Text = "　切り下げ指標"
        Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Panel79.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Panel79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel79.Controls.Add(Label117)
        Panel79.Cursor = System.Windows.Forms.Cursors.Default
        Panel79.Location = New System.Drawing.Point(-1, 1)
        Panel79.Name = "Panel79"
        Panel79.Size = New System.Drawing.Size(994, 40)
        Panel79.TabIndex = 140
        Label117.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label117.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Label117.ForeColor = System.Drawing.Color.Yellow
        Label117.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label117.Location = New System.Drawing.Point(32, 11)
        Label117.Margin = New System.Windows.Forms.Padding(0)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(202, 19)
        Label117.TabIndex = 622
        Label117.Text = "● 詳細"
        Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Panel42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel42.Controls.Add(Label107)
        Panel42.Controls.Add(TextBox40)
        Panel42.Controls.Add(Label111)
        Panel42.Controls.Add(TextBox41)
        Panel42.Controls.Add(Label113)
        Panel42.Cursor = System.Windows.Forms.Cursors.Default
        Panel42.ForeColor = System.Drawing.Color.White
        Panel42.Location = New System.Drawing.Point(511, 81)
        Panel42.Margin = New System.Windows.Forms.Padding(0)
        Panel42.Name = "Panel42"
        Panel42.Size = New System.Drawing.Size(478, 88)
        Panel42.TabIndex = 137
        Label107.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label107.Cursor = System.Windows.Forms.Cursors.Default
        Label107.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label107.ForeColor = System.Drawing.Color.Black
        Label107.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label107.Location = New System.Drawing.Point(25, 35)
        Label107.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(165, 14)
        Label107.TabIndex = 95
        Label107.Text = "【転位係数 】 歯車１"
        TextBox40.BackColor = System.Drawing.Color.White
        TextBox40.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox40.Enabled = False
        TextBox40.Location = New System.Drawing.Point(197, 31)
        TextBox40.Name = "TextBox40"
        TextBox40.Size = New System.Drawing.Size(62, 19)
        TextBox40.TabIndex = 96
        TextBox40.Text = "0"
        Label111.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label111.Cursor = System.Windows.Forms.Cursors.Default
        Label111.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label111.ForeColor = System.Drawing.Color.Black
        Label111.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label111.Location = New System.Drawing.Point(25, 52)
        Label111.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label111.Name = "Label111"
        Label111.Size = New System.Drawing.Size(165, 14)
        Label111.TabIndex = 97
        Label111.Text = "【転位係数 】 歯車２"
        TextBox41.BackColor = System.Drawing.Color.White
        TextBox41.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox41.Enabled = False
        TextBox41.Location = New System.Drawing.Point(197, 49)
        TextBox41.Name = "TextBox41"
        TextBox41.Size = New System.Drawing.Size(62, 19)
        TextBox41.TabIndex = 98
        TextBox41.Text = "0"
        Label113.BackColor = System.Drawing.Color.Navy
        Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label113.Cursor = System.Windows.Forms.Cursors.Default
        Label113.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label113.ForeColor = System.Drawing.Color.White
        Label113.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label113.Location = New System.Drawing.Point(-2, 0)
        Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(150, 23)
        Label113.TabIndex = 87
        Label113.Text = "  転位係数"
        Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        TabPage5.Controls.Add(PictureBox9)
        TabPage5.Controls.Add(Label153)
        TabPage5.Controls.Add(PictureBox16)
        TabPage5.Controls.Add(Label260)
        TabPage5.Controls.Add(Label47)
        TabPage5.Controls.Add(Panel10)
        TabPage5.Controls.Add(Panel1)
        TabPage5.Controls.Add(TextBox139)
        TabPage5.Controls.Add(Label132)
        TabPage5.Controls.Add(Label114)
        TabPage5.Controls.Add(PictureBox2)
        TabPage5.Controls.Add(Label49)
        TabPage5.Controls.Add(Panel69)
        TabPage5.Controls.Add(Panel2)
        TabPage5.Location = New System.Drawing.Point(4, 22)
        TabPage5.Name = "TabPage5"
        TabPage5.Size = New System.Drawing.Size(1004, 584)
        TabPage5.TabIndex = 4
        TabPage5.Text = "最小歯数"
        PictureBox9.BackColor = System.Drawing.Color.White
        PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        PictureBox9.Location = New System.Drawing.Point(17, 352)
        PictureBox9.Name = "PictureBox9"
        PictureBox9.Size = New System.Drawing.Size(238, 229)
        PictureBox9.TabIndex = 650
        PictureBox9.TabStop = False
        Label153.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label153.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Label153.ForeColor = System.Drawing.Color.Navy
        Label153.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label153.Location = New System.Drawing.Point(14, 323)
        Label153.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(150, 16)
        Label153.TabIndex = 652
        Label153.Text = "☆ 最小歯数"
        PictureBox16.BackColor = System.Drawing.Color.White
        PictureBox16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        PictureBox16.Location = New System.Drawing.Point(270, 352)
        PictureBox16.Name = "PictureBox16"
        PictureBox16.Size = New System.Drawing.Size(238, 229)
        PictureBox16.TabIndex = 643
        PictureBox16.TabStop = False
        Label260.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label260.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label260.ForeColor = System.Drawing.Color.Navy
        Label260.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label260.Location = New System.Drawing.Point(289, 339)
        Label260.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label260.Name = "Label260"
        Label260.Size = New System.Drawing.Size(149, 16)
        Label260.TabIndex = 644
        Label260.Text = "相手が加工ラックの場合"
        Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Label47.ForeColor = System.Drawing.Color.Navy
        Label47.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label47.Location = New System.Drawing.Point(267, 323)
        Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(150, 16)
        Label47.TabIndex = 649
        Label47.Text = "☆ かみ合い余裕"
        Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel10.Controls.Add(Label154)
        Panel10.Controls.Add(Label108)
        Panel10.Cursor = System.Windows.Forms.Cursors.Default
        Panel10.ForeColor = System.Drawing.Color.White
        Panel10.Location = New System.Drawing.Point(678, 78)
        Panel10.Margin = New System.Windows.Forms.Padding(0)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(314, 152)
        Panel10.TabIndex = 648
        Label154.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label154.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Label154.ForeColor = System.Drawing.Color.Navy
        Label154.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label154.Location = New System.Drawing.Point(14, 59)
        Label154.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(275, 47)
        Label154.TabIndex = 653
        Label154.Text = "■相手がかみ合いラックの場合は，加工ラックの場合に比べ切り下げ余裕が大きくなるので最小歯数は小さくります．"
        Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label108.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Label108.ForeColor = System.Drawing.Color.Navy
        Label108.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label108.Location = New System.Drawing.Point(14, 12)
        Label108.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label108.Name = "Label108"
        Label108.Size = New System.Drawing.Size(275, 47)
        Label108.TabIndex = 645
        Label108.Text = "■最小歯数は切り下げ指標が零の場合の歯数です．また，切り下げ余裕が零の場合です．"
        Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1.Controls.Add(Label148)
        Panel1.Controls.Add(Label139)
        Panel1.Controls.Add(Label125)
        Panel1.Controls.Add(Label4)
        Panel1.Controls.Add(Label133)
        Panel1.Controls.Add(Label101)
        Panel1.Controls.Add(Label147)
        Panel1.Controls.Add(Label127)
        Panel1.Cursor = System.Windows.Forms.Cursors.Default
        Panel1.ForeColor = System.Drawing.Color.White
        Panel1.Location = New System.Drawing.Point(17, 78)
        Panel1.Margin = New System.Windows.Forms.Padding(0)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(661, 39)
        Panel1.TabIndex = 647
        Label148.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label148.Cursor = System.Windows.Forms.Cursors.Default
        Label148.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Label148.ForeColor = System.Drawing.Color.Black
        Label148.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label148.Location = New System.Drawing.Point(56, 13)
        Label148.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label148.Name = "Label148"
        Label148.Size = New System.Drawing.Size(37, 14)
        Label148.TabIndex = 628
        Label148.Text = "条件"
        Label139.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label139.Cursor = System.Windows.Forms.Cursors.Default
        Label139.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label139.ForeColor = System.Drawing.Color.Black
        Label139.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label139.Location = New System.Drawing.Point(294, 14)
        Label139.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(55, 13)
        Label139.TabIndex = 627
        Label139.Text = "転位係数 "
        Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label125.Cursor = System.Windows.Forms.Cursors.Default
        Label125.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label125.ForeColor = System.Drawing.Color.Black
        Label125.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label125.Location = New System.Drawing.Point(411, 13)
        Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label125.Name = "Label125"
        Label125.Size = New System.Drawing.Size(38, 14)
        Label125.TabIndex = 630
        Label125.Text = "誤差"
        Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label4.Cursor = System.Windows.Forms.Cursors.Default
        Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label4.Location = New System.Drawing.Point(247, 14)
        Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(46, 13)
        Label4.TabIndex = 642
        Label4.Text = "0"
        Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label133.Cursor = System.Windows.Forms.Cursors.Default
        Label133.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label133.ForeColor = System.Drawing.Color.Black
        Label133.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label133.Location = New System.Drawing.Point(122, 14)
        Label133.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(64, 14)
        Label133.TabIndex = 633
        Label133.Text = "標準諸元"
        Label101.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label101.Cursor = System.Windows.Forms.Cursors.Default
        Label101.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label101.ForeColor = System.Drawing.Color.Black
        Label101.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label101.Location = New System.Drawing.Point(357, 14)
        Label101.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label101.Name = "Label101"
        Label101.Size = New System.Drawing.Size(46, 13)
        Label101.TabIndex = 629
        Label101.Text = "0"
        Label147.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label147.Cursor = System.Windows.Forms.Cursors.Default
        Label147.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label147.ForeColor = System.Drawing.Color.Black
        Label147.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label147.Location = New System.Drawing.Point(194, 14)
        Label147.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label147.Name = "Label147"
        Label147.Size = New System.Drawing.Size(92, 13)
        Label147.TabIndex = 637
        Label147.Text = "ねじれ角"
        Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label127.Cursor = System.Windows.Forms.Cursors.Default
        Label127.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label127.ForeColor = System.Drawing.Color.Black
        Label127.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label127.Location = New System.Drawing.Point(457, 13)
        Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(46, 10)
        Label127.TabIndex = 631
        Label127.Text = "0"
        TextBox139.BackColor = System.Drawing.Color.Silver
        TextBox139.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox139.Enabled = False
        TextBox139.ForeColor = System.Drawing.Color.Black
        TextBox139.Location = New System.Drawing.Point(291, 234)
        TextBox139.Name = "TextBox139"
        TextBox139.Size = New System.Drawing.Size(60, 19)
        TextBox139.TabIndex = 625
        TextBox139.Visible = False
        Label132.BackColor = System.Drawing.Color.Silver
        Label132.Cursor = System.Windows.Forms.Cursors.Default
        Label132.Enabled = False
        Label132.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label132.ForeColor = System.Drawing.Color.Navy
        Label132.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label132.Location = New System.Drawing.Point(389, 237)
        Label132.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(208, 15)
        Label132.TabIndex = 622
        Label132.Text = "※かみあい諸で相手が加工ラックの場合"
        Label132.Visible = False
        Label114.BackColor = System.Drawing.Color.Silver
        Label114.Cursor = System.Windows.Forms.Cursors.Default
        Label114.Enabled = False
        Label114.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Label114.ForeColor = System.Drawing.Color.Navy
        Label114.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label114.Location = New System.Drawing.Point(92, 230)
        Label114.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(153, 18)
        Label114.TabIndex = 97
        Label114.Text = "◇ 実用的な最小歯数"
        Label114.Visible = False
        PictureBox2.BackColor = System.Drawing.Color.White
        PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        PictureBox2.Location = New System.Drawing.Point(505, 352)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(238, 229)
        PictureBox2.TabIndex = 645
        PictureBox2.TabStop = False
        Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label49.ForeColor = System.Drawing.Color.Navy
        Label49.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label49.Location = New System.Drawing.Point(528, 339)
        Label49.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(162, 20)
        Label49.TabIndex = 646
        Label49.Text = "相手がかみあいラックの場合"
        Panel69.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Panel69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel69.Controls.Add(Label1)
        Panel69.Controls.Add(Label9)
        Panel69.Controls.Add(Label3)
        Panel69.Controls.Add(TextBox36)
        Panel69.Controls.Add(Label143)
        Panel69.Controls.Add(Label440)
        Panel69.Controls.Add(TextBox135)
        Panel69.Cursor = System.Windows.Forms.Cursors.Default
        Panel69.ForeColor = System.Drawing.Color.White
        Panel69.Location = New System.Drawing.Point(17, 117)
        Panel69.Margin = New System.Windows.Forms.Padding(0)
        Panel69.Name = "Panel69"
        Panel69.Size = New System.Drawing.Size(661, 113)
        Panel69.TabIndex = 621
        Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label1.Cursor = System.Windows.Forms.Cursors.Default
        Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1.ForeColor = System.Drawing.Color.Navy
        Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label1.Location = New System.Drawing.Point(116, 48)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(111, 11)
        Label1.TabIndex = 626
        Label1.Text = "【厳密な最小歯数】"
        Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label9.Cursor = System.Windows.Forms.Cursors.Default
        Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Label9.ForeColor = System.Drawing.Color.Navy
        Label9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label9.Location = New System.Drawing.Point(53, 28)
        Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(154, 14)
        Label9.TabIndex = 626
        Label9.Text = "ホイール最小歯数"
        Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label3.Cursor = System.Windows.Forms.Cursors.Default
        Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label3.ForeColor = System.Drawing.Color.Navy
        Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label3.Location = New System.Drawing.Point(371, 73)
        Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(168, 16)
        Label3.TabIndex = 627
        Label3.Text = "※相手がみあいラックの場合"
        TextBox36.BackColor = System.Drawing.Color.White
        TextBox36.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox36.Enabled = False
        TextBox36.Location = New System.Drawing.Point(277, 26)
        TextBox36.Name = "TextBox36"
        TextBox36.Size = New System.Drawing.Size(60, 19)
        TextBox36.TabIndex = 102
        TextBox36.Text = "22"
        Label143.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label143.Cursor = System.Windows.Forms.Cursors.Default
        Label143.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label143.ForeColor = System.Drawing.Color.Navy
        Label143.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label143.Location = New System.Drawing.Point(371, 29)
        Label143.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(202, 16)
        Label143.TabIndex = 624
        Label143.Text = "※相手が加工ラックの場合"
        Label440.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label440.Cursor = System.Windows.Forms.Cursors.Default
        Label440.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Label440.ForeColor = System.Drawing.Color.Navy
        Label440.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label440.Location = New System.Drawing.Point(74, 72)
        Label440.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label440.Name = "Label440"
        Label440.Size = New System.Drawing.Size(133, 14)
        Label440.TabIndex = 96
        Label440.Text = "◇ 従来の最小歯数"
        TextBox135.BackColor = System.Drawing.Color.White
        TextBox135.Cursor = System.Windows.Forms.Cursors.IBeam
        TextBox135.Enabled = False
        TextBox135.Location = New System.Drawing.Point(277, 70)
        TextBox135.Name = "TextBox135"
        TextBox135.Size = New System.Drawing.Size(60, 19)
        TextBox135.TabIndex = 626
        TextBox135.Text = "18"
        Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2.Controls.Add(Label142)
        Panel2.Controls.Add(Label145)
        Panel2.Controls.Add(Label262)
        Panel2.Controls.Add(Label90)
        Panel2.Controls.Add(Label411)
        Panel2.Cursor = System.Windows.Forms.Cursors.Default
        Panel2.Location = New System.Drawing.Point(1, 0)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(991, 62)
        Panel2.TabIndex = 620
        Label142.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label142.Cursor = System.Windows.Forms.Cursors.Default
        Label142.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label142.ForeColor = System.Drawing.Color.Yellow
        Label142.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label142.Location = New System.Drawing.Point(599, 26)
        Label142.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label142.Name = "Label142"
        Label142.Size = New System.Drawing.Size(312, 15)
        Label142.TabIndex = 653
        Label142.Text = "★ 最小歯数は使用諸元か標準諸元かで異なります．"
        Label145.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label145.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label145.ForeColor = System.Drawing.Color.Yellow
        Label145.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label145.Location = New System.Drawing.Point(263, 7)
        Label145.Margin = New System.Windows.Forms.Padding(0)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(364, 14)
        Label145.TabIndex = 625
        Label145.Text = "★ 最小歯数は切り下げが生じない最小歯数です．"
        Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label262.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label262.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label262.ForeColor = System.Drawing.Color.Yellow
        Label262.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label262.Location = New System.Drawing.Point(263, 21)
        Label262.Margin = New System.Windows.Forms.Padding(0)
        Label262.Name = "Label262"
        Label262.Size = New System.Drawing.Size(364, 20)
        Label262.TabIndex = 418
        Label262.Text = "★ 切り下げが生じない最小歯数は相手歯車により異なります．"
        Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label90.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label90.Cursor = System.Windows.Forms.Cursors.Default
        Label90.Font = New System.Drawing.Font("ＤＦ行書体", 18.0!, System.Drawing.FontStyle.Bold)
        Label90.ForeColor = System.Drawing.Color.Yellow
        Label90.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label90.Location = New System.Drawing.Point(19, 7)
        Label90.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(164, 27)
        Label90.TabIndex = 6
        Label90.Text = "最小歯数"
        Label411.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label411.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label411.ForeColor = System.Drawing.Color.Yellow
        Label411.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label411.Location = New System.Drawing.Point(263, 38)
        Label411.Margin = New System.Windows.Forms.Padding(0)
        Label411.Name = "Label411"
        Label411.Size = New System.Drawing.Size(413, 20)
        Label411.TabIndex = 613
        Label411.Text = "★ 従来の最小歯数は１８ですが，厳密には２２です．（標準諸元の場合）"
        Label411.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        TabPage7.Controls.Add(Panel21)
        TabPage7.Location = New System.Drawing.Point(4, 22)
        TabPage7.Name = "TabPage7"
        TabPage7.Size = New System.Drawing.Size(1004, 584)
        TabPage7.TabIndex = 6
        TabPage7.Text = "  各種歯幅"
        TabPage7.UseVisualStyleBackColor = True
        Panel21.AllowDrop = True
        Panel21.AutoScroll = True
        Panel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel21.Controls.Add(Panel23)
        Panel21.Controls.Add(Panel28)
        Panel21.Controls.Add(Panel29)
        Panel21.Cursor = System.Windows.Forms.Cursors.Default
        Panel21.ForeColor = System.Drawing.Color.White
        Panel21.Location = New System.Drawing.Point(-1, 0)
        Panel21.Name = "Panel21"
        Panel21.Size = New System.Drawing.Size(1004, 584)
        Panel21.TabIndex = 110
        Panel21.TabStop = True
        Panel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Panel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel23.Controls.Add(Button12)
        Panel23.Controls.Add(Label56)
        Panel23.Controls.Add(Button10)
        Panel23.Controls.Add(Label34)
        Panel23.Controls.Add(Button11)
        Panel23.Controls.Add(TextBox12)
        Panel23.Controls.Add(Label57)
        Panel23.Controls.Add(TextBox13)
        Panel23.Controls.Add(Label55)
        Panel23.Controls.Add(Label58)
        Panel23.Controls.Add(TextBox14)
        Panel23.Controls.Add(Label59)
        Panel23.Controls.Add(TextBox15)
        Panel23.Controls.Add(Label61)
        Panel23.Controls.Add(TextBox16)
        Panel23.Controls.Add(Label63)
        Panel23.Controls.Add(TextBox17)
        Panel23.Cursor = System.Windows.Forms.Cursors.Default
        Panel23.ForeColor = System.Drawing.Color.White
        Panel23.Location = New System.Drawing.Point(23, 88)
        Panel23.Name = "Panel23"
        Panel23.Size = New System.Drawing.Size(451, 179)
        Panel23.TabIndex = 114
        Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Button12.Cursor = System.Windows.Forms.Cursors.Default
        Button12.ForeColor = System.Drawing.Color.Black
        Button12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button12.Location = New System.Drawing.Point(338, 114)
        Button12.Name = "Button12"
        Button12.Size = New System.Drawing.Size(62, 20)
        Button12.TabIndex = 88
        Button12.Text = "代入"
        Button12.UseVisualStyleBackColor = False
        Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label56.Cursor = System.Windows.Forms.Cursors.Default
        Label56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Label56.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label56.Location = New System.Drawing.Point(73, 114)
        Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(94, 18)
        Label56.TabIndex = 116
        Label56.Text = " フィードバック"
        Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Button10.Cursor = System.Windows.Forms.Cursors.Default
        Button10.ForeColor = System.Drawing.Color.Black
        Button10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button10.Location = New System.Drawing.Point(181, 114)
        Button10.Name = "Button10"
        Button10.Size = New System.Drawing.Size(65, 20)
        Button10.TabIndex = 86
        Button10.Text = "代入"
        Button10.UseVisualStyleBackColor = False
        Label34.BackColor = System.Drawing.Color.Navy
        Label34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label34.Cursor = System.Windows.Forms.Cursors.Default
        Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label34.ForeColor = System.Drawing.Color.White
        Label34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label34.Location = New System.Drawing.Point(-2, 0)
        Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(140, 23)
        Label34.TabIndex = 87
        Label34.Text = "かみあい諸元の場合"
        Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Button11.Cursor = System.Windows.Forms.Cursors.Default
        Button11.ForeColor = System.Drawing.Color.Black
        Button11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button11.Location = New System.Drawing.Point(262, 114)
        Button11.Name = "Button11"
        Button11.Size = New System.Drawing.Size(62, 20)
        Button11.TabIndex = 87
        Button11.Text = "代入"
        Button11.UseVisualStyleBackColor = False
        TextBox12.Cursor = System.Windows.Forms.Cursors.Default
        TextBox12.Enabled = False
        TextBox12.Location = New System.Drawing.Point(339, 65)
        TextBox12.Name = "TextBox12"
        TextBox12.Size = New System.Drawing.Size(61, 19)
        TextBox12.TabIndex = 81
        TextBox12.Text = "10.495"
        Label57.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label57.Cursor = System.Windows.Forms.Cursors.Default
        Label57.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label57.ForeColor = System.Drawing.Color.Black
        Label57.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label57.Location = New System.Drawing.Point(109, 137)
        Label57.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(234, 13)
        Label57.TabIndex = 114
        Label57.Text = "（各歯幅をフィードバックします）"
        TextBox13.Cursor = System.Windows.Forms.Cursors.Default
        TextBox13.Enabled = False
        TextBox13.Location = New System.Drawing.Point(262, 65)
        TextBox13.Name = "TextBox13"
        TextBox13.Size = New System.Drawing.Size(62, 19)
        TextBox13.TabIndex = 79
        TextBox13.Text = "16.078"
        Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label55.Cursor = System.Windows.Forms.Cursors.Default
        Label55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label55.ForeColor = System.Drawing.Color.Black
        Label55.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label55.Location = New System.Drawing.Point(256, 43)
        Label55.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(87, 19)
        Label55.TabIndex = 84
        Label55.Text = "かみあい歯幅"
        Label58.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label58.Cursor = System.Windows.Forms.Cursors.Default
        Label58.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label58.ForeColor = System.Drawing.Color.Black
        Label58.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label58.Location = New System.Drawing.Point(71, 85)
        Label58.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(87, 15)
        Label58.TabIndex = 73
        Label58.Text = "【ホイール歯幅】　"
        TextBox14.Cursor = System.Windows.Forms.Cursors.Default
        TextBox14.Enabled = False
        TextBox14.Location = New System.Drawing.Point(181, 65)
        TextBox14.Name = "TextBox14"
        TextBox14.Size = New System.Drawing.Size(65, 19)
        TextBox14.TabIndex = 77
        TextBox14.Text = "68.82"
        Label59.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label59.Cursor = System.Windows.Forms.Cursors.Default
        Label59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label59.ForeColor = System.Drawing.Color.Black
        Label59.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label59.Location = New System.Drawing.Point(179, 43)
        Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(87, 19)
        Label59.TabIndex = 83
        Label59.Text = "外径歯幅"
        TextBox15.Cursor = System.Windows.Forms.Cursors.Default
        TextBox15.Enabled = False
        TextBox15.Location = New System.Drawing.Point(262, 81)
        TextBox15.Name = "TextBox15"
        TextBox15.Size = New System.Drawing.Size(62, 19)
        TextBox15.TabIndex = 80
        TextBox15.Text = "1.609"
        Label61.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label61.Cursor = System.Windows.Forms.Cursors.Default
        Label61.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label61.ForeColor = System.Drawing.Color.Black
        Label61.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label61.Location = New System.Drawing.Point(71, 69)
        Label61.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(87, 19)
        Label61.TabIndex = 72
        Label61.Text = "【ウォーム歯幅】"
        TextBox16.Cursor = System.Windows.Forms.Cursors.Default
        TextBox16.Enabled = False
        TextBox16.Location = New System.Drawing.Point(181, 81)
        TextBox16.Name = "TextBox16"
        TextBox16.Size = New System.Drawing.Size(65, 19)
        TextBox16.TabIndex = 78
        TextBox16.Text = "47.58"
        Label63.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label63.Cursor = System.Windows.Forms.Cursors.Default
        Label63.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Label63.ForeColor = System.Drawing.Color.Black
        Label63.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label63.Location = New System.Drawing.Point(341, 43)
        Label63.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(87, 19)
        Label63.TabIndex = 85
        Label63.Text = "ピッチ歯幅"
        TextBox17.Cursor = System.Windows.Forms.Cursors.Default
        TextBox17.Enabled = False
        TextBox17.Location = New System.Drawing.Point(339, 81)
        TextBox17.Name = "TextBox17"
        TextBox17.Size = New System.Drawing.Size(61, 19)
        TextBox17.TabIndex = 82
        TextBox17.Text = "0.735"
        Panel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel28.Controls.Add(Label20)
        Panel28.Controls.Add(Button14)
        Panel28.Controls.Add(Button15)
        Panel28.Controls.Add(Button1)
        Panel28.Controls.Add(Label39)
        Panel28.Controls.Add(TextBox1)
        Panel28.Controls.Add(TextBox4)
        Panel28.Controls.Add(Label62)
        Panel28.Controls.Add(Label6)
        Panel28.Controls.Add(TextBox5)
        Panel28.Controls.Add(Label2)
        Panel28.Controls.Add(Label60)
        Panel28.Controls.Add(Label8)
        Panel28.Controls.Add(TextBox6)
        Panel28.Controls.Add(TextBox3)
        Panel28.Controls.Add(TextBox2)
        Panel28.Controls.Add(Label7)
        Panel28.Cursor = System.Windows.Forms.Cursors.Default
        Panel28.ForeColor = System.Drawing.Color.White
        Panel28.Location = New System.Drawing.Point(514, 88)
        Panel28.Margin = New System.Windows.Forms.Padding(0)
        Panel28.Name = "Panel28"
        Panel28.Size = New System.Drawing.Size(451, 179)
        Panel28.TabIndex = 113
        Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label20.Cursor = System.Windows.Forms.Cursors.Default
        Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label20.ForeColor = System.Drawing.Color.Black
        Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label20.Location = New System.Drawing.Point(110, 136)
        Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(234, 15)
        Label20.TabIndex = 114
        Label20.Text = "（各歯幅をフィードバックします）"
        Button14.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Button14.Cursor = System.Windows.Forms.Cursors.Default
        Button14.ForeColor = System.Drawing.Color.Black
        Button14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button14.Location = New System.Drawing.Point(263, 112)
        Button14.Name = "Button14"
        Button14.Size = New System.Drawing.Size(60, 20)
        Button14.TabIndex = 87
        Button14.Text = "代入"
        Button14.UseVisualStyleBackColor = False
        Button15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Button15.Cursor = System.Windows.Forms.Cursors.Default
        Button15.ForeColor = System.Drawing.Color.Black
        Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button15.Location = New System.Drawing.Point(340, 112)
        Button15.Name = "Button15"
        Button15.Size = New System.Drawing.Size(61, 20)
        Button15.TabIndex = 88
        Button15.Text = "代入"
        Button15.UseVisualStyleBackColor = False
        Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Button1.Cursor = System.Windows.Forms.Cursors.Default
        Button1.ForeColor = System.Drawing.Color.Black
        Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Button1.Location = New System.Drawing.Point(182, 113)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(62, 20)
    End Sub

End Class
