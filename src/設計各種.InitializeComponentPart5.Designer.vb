Partial Class 設計各種
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(設計各種))
        Me.Label123.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(253, 23)
        Me.Label123.TabIndex = 708
        Me.Label123.Text = "※軸直角面上のピッチ線の線上のバックラッシュ"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label138.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label138.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label138.Location = New System.Drawing.Point(70, 227)
        Me.Label138.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(378, 14)
        Me.Label138.TabIndex = 706
        Me.Label138.Text = "※歯直角面上のピッチ線　：歯直角面（設計基準面）とピッチ平面の交線"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label150.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label150.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label150.Location = New System.Drawing.Point(308, 51)
        Me.Label150.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(269, 23)
        Me.Label150.TabIndex = 705
        Me.Label150.Text = "※歯直角面上のピッチ線の線上のバックラッシュ"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label160.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label160.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label160.Location = New System.Drawing.Point(456, 227)
        Me.Label160.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(325, 14)
        Me.Label160.TabIndex = 704
        Me.Label160.Text = "※軸直角面上のピッチ線　：軸直角面とピッチ平面の交線"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label156.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label156.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label156.ForeColor = System.Drawing.Color.Navy
        Me.Label156.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label156.Location = New System.Drawing.Point(652, 310)
        Me.Label156.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(159, 13)
        Me.Label156.TabIndex = 703
        Me.Label156.Text = "【角度バックラッシュ】"
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label158.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label158.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label158.ForeColor = System.Drawing.Color.Navy
        Me.Label158.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label158.Location = New System.Drawing.Point(652, 29)
        Me.Label158.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(142, 18)
        Me.Label158.TabIndex = 703
        Me.Label158.Text = "【角度バックラッシュ】"
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label157.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label157.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label157.ForeColor = System.Drawing.Color.Navy
        Me.Label157.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label157.Location = New System.Drawing.Point(307, 313)
        Me.Label157.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(131, 14)
        Me.Label157.TabIndex = 702
        Me.Label157.Text = "【バックラッシュ】"
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label159.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label159.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label159.ForeColor = System.Drawing.Color.Navy
        Me.Label159.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label159.Location = New System.Drawing.Point(307, 30)
        Me.Label159.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(131, 14)
        Me.Label159.TabIndex = 702
        Me.Label159.Text = "【バックラッシュ】"
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label144.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Black
        Me.Label144.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label144.Location = New System.Drawing.Point(70, 241)
        Me.Label144.Margin = New System.Windows.Forms.Padding(0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(828, 20)
        Me.Label144.TabIndex = 701
        Me.Label144.Text = "※転位によるバックラッシュと軸間組立誤差による別種のバックラッシュは，ラック上の歯車１，２との２つの接触線が交差するので発生しません."
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label131.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label131.ForeColor = System.Drawing.Color.Navy
        Me.Label131.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label131.Location = New System.Drawing.Point(43, 53)
        Me.Label131.Margin = New System.Windows.Forms.Padding(0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(142, 19)
        Me.Label131.TabIndex = 700
        Me.Label131.Text = "◇歯直角バックラッシュ"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label46.Location = New System.Drawing.Point(216, 457)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(82, 16)
        Me.Label46.TabIndex = 698
        Me.Label46.Text = "【歯車２表示】"
        '
        'Panel84
        '
        Me.Panel84.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel84.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel84.Controls.Add(Me.TextBox151)
        Me.Panel84.Location = New System.Drawing.Point(310, 368)
        Me.Panel84.Name = "Panel84"
        Me.Panel84.Size = New System.Drawing.Size(232, 31)
        Me.Panel84.TabIndex = 657
        '
        'TextBox151
        '
        Me.TextBox151.BackColor = System.Drawing.Color.White
        Me.TextBox151.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox151.Enabled = False
        Me.TextBox151.Location = New System.Drawing.Point(64, 5)
        Me.TextBox151.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox151.Name = "TextBox151"
        Me.TextBox151.Size = New System.Drawing.Size(62, 19)
        Me.TextBox151.TabIndex = 91
        Me.TextBox151.Text = "0.11"
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label44.ForeColor = System.Drawing.Color.Navy
        Me.Label44.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label44.Location = New System.Drawing.Point(43, 405)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(122, 14)
        Me.Label44.TabIndex = 689
        Me.Label44.Text = "◇正面バックラッシュ"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label135.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label135.ForeColor = System.Drawing.Color.Navy
        Me.Label135.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label135.Location = New System.Drawing.Point(43, 346)
        Me.Label135.Margin = New System.Windows.Forms.Padding(0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(142, 19)
        Me.Label135.TabIndex = 688
        Me.Label135.Text = "◇歯直角バックラッシュ"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label140.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label140.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label140.ForeColor = System.Drawing.Color.Black
        Me.Label140.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label140.Location = New System.Drawing.Point(475, 311)
        Me.Label140.Margin = New System.Windows.Forms.Padding(0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(24, 10)
        Me.Label140.TabIndex = 681
        Me.Label140.Text = "mm"
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label99.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label99.Location = New System.Drawing.Point(667, 54)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(175, 17)
        Me.Label99.TabIndex = 663
        Me.Label99.Text = "※歯車1軸の周りの回転角"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label31.Location = New System.Drawing.Point(140, 332)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(69, 11)
        Me.Label31.TabIndex = 660
        Me.Label31.Text = "【歯車１＋２】"
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel34.Controls.Add(Me.TextBox120)
        Me.Panel34.Controls.Add(Me.TextBox130)
        Me.Panel34.Controls.Add(Me.TextBox127)
        Me.Panel34.Controls.Add(Me.TextBox126)
        Me.Panel34.Controls.Add(Me.TextBox123)
        Me.Panel34.Controls.Add(Me.TextBox121)
        Me.Panel34.Location = New System.Drawing.Point(657, 93)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(241, 89)
        Me.Panel34.TabIndex = 610
        '
        'TextBox120
        '
        Me.TextBox120.BackColor = System.Drawing.Color.White
        Me.TextBox120.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox120.Enabled = False
        Me.TextBox120.Location = New System.Drawing.Point(13, 12)
        Me.TextBox120.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox120.Name = "TextBox120"
        Me.TextBox120.Size = New System.Drawing.Size(62, 19)
        Me.TextBox120.TabIndex = 117
        Me.TextBox120.Text = "1.84"
        '
        'TextBox130
        '
        Me.TextBox130.BackColor = System.Drawing.Color.White
        Me.TextBox130.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox130.Enabled = False
        Me.TextBox130.Location = New System.Drawing.Point(101, 11)
        Me.TextBox130.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox130.Name = "TextBox130"
        Me.TextBox130.Size = New System.Drawing.Size(62, 19)
        Me.TextBox130.TabIndex = 123
        Me.TextBox130.Text = "1.84"
        '
        'TextBox127
        '
        Me.TextBox127.BackColor = System.Drawing.Color.White
        Me.TextBox127.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox127.Enabled = False
        Me.TextBox127.Location = New System.Drawing.Point(101, 31)
        Me.TextBox127.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox127.Name = "TextBox127"
        Me.TextBox127.Size = New System.Drawing.Size(62, 19)
        Me.TextBox127.TabIndex = 125
        Me.TextBox127.Text = "0.001"
        '
        'TextBox126
        '
        Me.TextBox126.BackColor = System.Drawing.Color.White
        Me.TextBox126.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox126.Enabled = False
        Me.TextBox126.Location = New System.Drawing.Point(13, 50)
        Me.TextBox126.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox126.Name = "TextBox126"
        Me.TextBox126.Size = New System.Drawing.Size(62, 19)
        Me.TextBox126.TabIndex = 120
        Me.TextBox126.Text = "0.001"
        '
        'TextBox123
        '
        Me.TextBox123.BackColor = System.Drawing.Color.White
        Me.TextBox123.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox123.Enabled = False
        Me.TextBox123.Location = New System.Drawing.Point(101, 50)
        Me.TextBox123.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox123.Name = "TextBox123"
        Me.TextBox123.Size = New System.Drawing.Size(62, 19)
        Me.TextBox123.TabIndex = 126
        Me.TextBox123.Text = "0.001"
        '
        'TextBox121
        '
        Me.TextBox121.BackColor = System.Drawing.Color.White
        Me.TextBox121.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox121.Enabled = False
        Me.TextBox121.Location = New System.Drawing.Point(13, 31)
        Me.TextBox121.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox121.Name = "TextBox121"
        Me.TextBox121.Size = New System.Drawing.Size(62, 19)
        Me.TextBox121.TabIndex = 119
        Me.TextBox121.Text = "0.001"
        '
        'Panel65
        '
        Me.Panel65.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel65.Controls.Add(Me.TextBox24)
        Me.Panel65.Controls.Add(Me.TextBox114)
        Me.Panel65.Location = New System.Drawing.Point(657, 368)
        Me.Panel65.Name = "Panel65"
        Me.Panel65.Size = New System.Drawing.Size(230, 114)
        Me.Panel65.TabIndex = 611
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.White
        Me.TextBox24.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox24.Enabled = False
        Me.TextBox24.Location = New System.Drawing.Point(60, 84)
        Me.TextBox24.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(62, 19)
        Me.TextBox24.TabIndex = 101
        Me.TextBox24.Text = "0.18"
        '
        'TextBox114
        '
        Me.TextBox114.BackColor = System.Drawing.Color.White
        Me.TextBox114.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox114.Enabled = False
        Me.TextBox114.Location = New System.Drawing.Point(60, 65)
        Me.TextBox114.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox114.Name = "TextBox114"
        Me.TextBox114.Size = New System.Drawing.Size(62, 19)
        Me.TextBox114.TabIndex = 91
        Me.TextBox114.Text = "3.68"
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label166.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label166.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label166.ForeColor = System.Drawing.Color.Black
        Me.Label166.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label166.Location = New System.Drawing.Point(437, 29)
        Me.Label166.Margin = New System.Windows.Forms.Padding(0)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(24, 10)
        Me.Label166.TabIndex = 645
        Me.Label166.Text = "mm"
        '
        'TextBox113
        '
        Me.TextBox113.BackColor = System.Drawing.Color.White
        Me.TextBox113.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox113.Enabled = False
        Me.TextBox113.Location = New System.Drawing.Point(672, 193)
        Me.TextBox113.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox113.Name = "TextBox113"
        Me.TextBox113.Size = New System.Drawing.Size(62, 19)
        Me.TextBox113.TabIndex = 612
        Me.TextBox113.Text = "1.842"
        '
        'TextBox118
        '
        Me.TextBox118.BackColor = System.Drawing.Color.White
        Me.TextBox118.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox118.Enabled = False
        Me.TextBox118.Location = New System.Drawing.Point(760, 193)
        Me.TextBox118.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox118.Name = "TextBox118"
        Me.TextBox118.Size = New System.Drawing.Size(62, 19)
        Me.TextBox118.TabIndex = 613
        Me.TextBox118.Text = "1.842"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Navy
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label53.Location = New System.Drawing.Point(19, 305)
        Me.Label53.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(205, 22)
        Me.Label53.TabIndex = 88
        Me.Label53.Text = "　最終（合計）バックラッシュ"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.White
        Me.TextBox27.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox27.Enabled = False
        Me.TextBox27.Location = New System.Drawing.Point(320, 193)
        Me.TextBox27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(62, 19)
        Me.TextBox27.TabIndex = 100
        Me.TextBox27.Text = "0.053"
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.White
        Me.TextBox28.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox28.Enabled = False
        Me.TextBox28.Location = New System.Drawing.Point(414, 193)
        Me.TextBox28.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(62, 19)
        Me.TextBox28.TabIndex = 112
        Me.TextBox28.Text = "0.053"
        '
        'Label335
        '
        Me.Label335.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label335.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label335.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label335.ForeColor = System.Drawing.Color.Black
        Me.Label335.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label335.Location = New System.Drawing.Point(318, 80)
        Me.Label335.Margin = New System.Windows.Forms.Padding(0)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(53, 11)
        Me.Label335.TabIndex = 116
        Me.Label335.Text = "【歯車１】"
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label336.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label336.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label336.ForeColor = System.Drawing.Color.Black
        Me.Label336.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label336.Location = New System.Drawing.Point(412, 80)
        Me.Label336.Margin = New System.Windows.Forms.Padding(0)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(53, 12)
        Me.Label336.TabIndex = 122
        Me.Label336.Text = "【歯車２】"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(59, 109)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(126, 13)
        Me.Label15.TabIndex = 92
        Me.Label15.Text = "設計バックラッシュ"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label36.Location = New System.Drawing.Point(667, 80)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 20)
        Me.Label36.TabIndex = 90
        Me.Label36.Text = "【歯車１】"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Navy
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label17.Location = New System.Drawing.Point(19, 17)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(150, 23)
        Me.Label17.TabIndex = 87
        Me.Label17.Text = "　各種バックラッシュ"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(59, 128)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(210, 13)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "軸間加工誤差によるバックラッシュ"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label22.Location = New System.Drawing.Point(59, 147)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(210, 14)
        Me.Label22.TabIndex = 98
        Me.Label22.Text = "軸間組立誤差によるバックラッシュ"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label23.Location = New System.Drawing.Point(264, 196)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(34, 16)
        Me.Label23.TabIndex = 101
        Me.Label23.Text = "小計"
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label103.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label103.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!)
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label103.Location = New System.Drawing.Point(758, 81)
        Me.Label103.Margin = New System.Windows.Forms.Padding(0)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(53, 20)
        Me.Label103.TabIndex = 102
        Me.Label103.Text = "【歯車２】"
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.TextBox37)
        Me.Panel5.Controls.Add(Me.TextBox30)
        Me.Panel5.Controls.Add(Me.TextBox26)
        Me.Panel5.Controls.Add(Me.TextBox29)
        Me.Panel5.Controls.Add(Me.TextBox25)
        Me.Panel5.Controls.Add(Me.TextBox38)
        Me.Panel5.Location = New System.Drawing.Point(310, 93)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(232, 89)
        Me.Panel5.TabIndex = 609
        '
        'TextBox37
        '
        Me.TextBox37.BackColor = System.Drawing.Color.White
        Me.TextBox37.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox37.Enabled = False
        Me.TextBox37.Location = New System.Drawing.Point(102, 10)
        Me.TextBox37.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(62, 19)
        Me.TextBox37.TabIndex = 104
        Me.TextBox37.Text = "0.051"
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.White
        Me.TextBox30.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox30.Enabled = False
        Me.TextBox30.Location = New System.Drawing.Point(102, 31)
        Me.TextBox30.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(62, 19)
        Me.TextBox30.TabIndex = 108
        Me.TextBox30.Text = "0.001"
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.White
        Me.TextBox26.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox26.Enabled = False
        Me.TextBox26.Location = New System.Drawing.Point(8, 50)
        Me.TextBox26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(62, 19)
        Me.TextBox26.TabIndex = 97
        Me.TextBox26.Text = "0.001"
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.White
        Me.TextBox29.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox29.Enabled = False
        Me.TextBox29.Location = New System.Drawing.Point(102, 51)
        Me.TextBox29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(62, 19)
        Me.TextBox29.TabIndex = 110
        Me.TextBox29.Text = "0.001"
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.White
        Me.TextBox25.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox25.Enabled = False
        Me.TextBox25.Location = New System.Drawing.Point(8, 31)
        Me.TextBox25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(62, 19)
        Me.TextBox25.TabIndex = 95
        Me.TextBox25.Text = "0.001"
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.White
        Me.TextBox38.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox38.Enabled = False
        Me.TextBox38.Location = New System.Drawing.Point(8, 12)
        Me.TextBox38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(62, 19)
        Me.TextBox38.TabIndex = 91
        Me.TextBox38.Text = "0.051"
        '
        'Panel54
        '
        Me.Panel54.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel54.Controls.Add(Me.Label112)
        Me.Panel54.Controls.Add(Me.Label416)
        Me.Panel54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel54.Location = New System.Drawing.Point(1, 1)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(994, 48)
        Me.Panel54.TabIndex = 140
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label112.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label112.ForeColor = System.Drawing.Color.Yellow
        Me.Label112.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label112.Location = New System.Drawing.Point(35, 9)
        Me.Label112.Margin = New System.Windows.Forms.Padding(0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(93, 19)
        Me.Label112.TabIndex = 620
        Me.Label112.Text = "● 詳細"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label416.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label416.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label416.ForeColor = System.Drawing.Color.Yellow
        Me.Label416.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label416.Location = New System.Drawing.Point(193, 13)
        Me.Label416.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(411, 12)
        Me.Label416.TabIndex = 604
        Me.Label416.Text = "★バックラッシュは，設計バックラッシュ，軸間誤差等によって異なります．"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel85)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1004, 584)
        Me.TabPage1.TabIndex = 9
        Me.TabPage1.Text = "(*)"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Panel85
        '
        Me.Panel85.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel85.Controls.Add(Me.PictureBox29)
        Me.Panel85.Controls.Add(Me.Label21)
        Me.Panel85.Controls.Add(Me.PictureBox28)
        Me.Panel85.Controls.Add(Me.PictureBox27)
        Me.Panel85.Controls.Add(Me.Label41)
        Me.Panel85.Controls.Add(Me.Label575)
        Me.Panel85.Controls.Add(Me.Label519)
        Me.Panel85.Controls.Add(Me.Label521)
        Me.Panel85.Controls.Add(Me.Label523)
        Me.Panel85.Controls.Add(Me.Label524)
        Me.Panel85.Controls.Add(Me.Label526)
        Me.Panel85.Controls.Add(Me.Label527)
        Me.Panel85.ForeColor = System.Drawing.Color.Olive
        Me.Panel85.Location = New System.Drawing.Point(0, 0)
        Me.Panel85.Name = "Panel85"
        Me.Panel85.Size = New System.Drawing.Size(1003, 586)
        Me.Panel85.TabIndex = 664
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.White
        Me.PictureBox29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(283, 94)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox29.TabIndex = 603
        Me.PictureBox29.TabStop = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(365, 79)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 19)
        Me.Label21.TabIndex = 687
        Me.Label21.Text = "歯直角面"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.White
        Me.PictureBox28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(543, 94)
        Me.PictureBox28.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox28.TabIndex = 606
        Me.PictureBox28.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.White
        Me.PictureBox27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(23, 94)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(238, 229)
        Me.PictureBox27.TabIndex = 611
        Me.PictureBox27.TabStop = False
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label41.Location = New System.Drawing.Point(654, 79)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(67, 19)
        Me.Label41.TabIndex = 688
        Me.Label41.Text = "歯直角面"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label575
        '
        Me.Label575.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label575.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label575.ForeColor = System.Drawing.Color.Yellow
        Me.Label575.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label575.Location = New System.Drawing.Point(94, 12)
        Me.Label575.Margin = New System.Windows.Forms.Padding(0)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(161, 19)
        Me.Label575.TabIndex = 664
        Me.Label575.Text = "各種バックラッシュ"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label519
        '
        Me.Label519.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label519.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label519.ForeColor = System.Drawing.Color.Red
        Me.Label519.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label519.Location = New System.Drawing.Point(99, 79)
        Me.Label519.Margin = New System.Windows.Forms.Padding(0)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(67, 19)
        Me.Label519.TabIndex = 658
        Me.Label519.Text = "歯直角面"
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label521
        '
        Me.Label521.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label521.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label521.ForeColor = System.Drawing.Color.Navy
        Me.Label521.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label521.Location = New System.Drawing.Point(20, 60)
        Me.Label521.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(200, 19)
        Me.Label521.TabIndex = 612
        Me.Label521.Text = "☆設計バックラッシュ"
        '
        'Label523
        '
        Me.Label523.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label523.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label523.ForeColor = System.Drawing.Color.Navy
        Me.Label523.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label523.Location = New System.Drawing.Point(540, 60)
        Me.Label523.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(264, 19)
        Me.Label523.TabIndex = 610
        Me.Label523.Text = "☆軸間組立誤差によるバックラッシュ"
        '
        'Label524
        '
        Me.Label524.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label524.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label524.ForeColor = System.Drawing.Color.Navy
        Me.Label524.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label524.Location = New System.Drawing.Point(280, 60)
        Me.Label524.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(264, 19)
        Me.Label524.TabIndex = 608
        Me.Label524.Text = "☆軸間加工誤差によるバックラッシュ"
        '
        'Label526
        '
        Me.Label526.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label526.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label526.ForeColor = System.Drawing.Color.Yellow
        Me.Label526.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label526.Location = New System.Drawing.Point(20, 12)
        Me.Label526.Margin = New System.Windows.Forms.Padding(0)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(74, 19)
        Me.Label526.TabIndex = 527
        Me.Label526.Text = "【補足】"
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label527
        '
        Me.Label527.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label527.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label527.ForeColor = System.Drawing.Color.Yellow
        Me.Label527.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label527.Location = New System.Drawing.Point(-1, -2)
        Me.Label527.Margin = New System.Windows.Forms.Padding(0)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(1009, 46)
        Me.Label527.TabIndex = 414
        Me.Label527.Text = vbCrLf & vbCrLf
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Navy
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button3.ForeColor = System.Drawing.Color.Yellow
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(7, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(136, 27)
        Me.Button3.TabIndex = 8
        Me.Button3.Text = "Back　ホームへ"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Navy
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button6.ForeColor = System.Drawing.Color.Yellow
        Me.Button6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button6.Location = New System.Drawing.Point(149, 3)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(136, 27)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "Back　基本諸元設計へ"
        Me.Button6.UseVisualStyleBackColor = False
        '
        '設計各種
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1023, 646)
        Me.Controls.Add(Me.Panel6)
        Me.Name = "設計各種"
        Me.Text = "各種設計"
        Me.Panel6.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel27.PerformLayout()
        Me.Panel26.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel72.ResumeLayout(False)
        Me.Panel52.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel53.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        Me.Panel74.ResumeLayout(False)
        Me.Panel73.ResumeLayout(False)
        Me.Panel75.ResumeLayout(False)
        Me.Panel75.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        Me.Panel76.ResumeLayout(False)
        Me.Panel77.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel33.PerformLayout()
        Me.Panel79.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel42.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel69.ResumeLayout(False)
        Me.Panel69.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel28.ResumeLayout(False)
        Me.Panel28.PerformLayout()
        Me.Panel29.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel81.ResumeLayout(False)
        Me.Panel81.PerformLayout()
        Me.Panel87.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel84.ResumeLayout(False)
        Me.Panel84.PerformLayout()
        Me.Panel34.ResumeLayout(False)
        Me.Panel34.PerformLayout()
        Me.Panel65.ResumeLayout(False)
        Me.Panel65.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel54.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel85.ResumeLayout(False)
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub


End Class
