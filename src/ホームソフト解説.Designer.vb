<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ホームソフト解説
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(1196, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(108, 23)
        Me.Button6.TabIndex = 26
        Me.Button6.Text = "Back　ホームへ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(8, 40)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(200, 23)
        Me.Button4.TabIndex = 0
        Me.Button4.Text = "概要"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(8, 71)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(200, 23)
        Me.Button22.TabIndex = 1
        Me.Button22.Text = "ホーム画面Ⅰ　①②"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(8, 96)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(200, 23)
        Me.Button10.TabIndex = 2
        Me.Button10.Text = "ホーム画面Ⅱ　③～⑤"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 121)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "ホーム画面Ⅲ　⑥⑦"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(8, 152)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(200, 23)
        Me.Button13.TabIndex = 4
        Me.Button13.Text = "解析歯車"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(8, 177)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(200, 23)
        Me.Button12.TabIndex = 5
        Me.Button12.Text = "解析ソフト①　特徴"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(8, 202)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(200, 23)
        Me.Button14.TabIndex = 6
        Me.Button14.Text = "解析ソフト②　範囲・内容"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(8, 227)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(200, 23)
        Me.Button15.TabIndex = 7
        Me.Button15.Text = "解析ソフト③　応用"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(8, 258)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(200, 23)
        Me.Button27.TabIndex = 8
        Me.Button27.Text = "歯形概論①"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(8, 283)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(200, 23)
        Me.Button26.TabIndex = 9
        Me.Button26.Text = "歯形概論②"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(8, 308)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(200, 23)
        Me.Button25.TabIndex = 10
        Me.Button25.Text = "歯形概論③"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(8, 333)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(200, 23)
        Me.Button28.TabIndex = 11
        Me.Button28.Text = "歯形概論④"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(8, 364)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(200, 23)
        Me.Button17.TabIndex = 12
        Me.Button17.Text = "転位対応"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(8, 389)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(200, 23)
        Me.Button16.TabIndex = 13
        Me.Button16.Text = "歯車諸元系表示"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(8, 414)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(200, 23)
        Me.Button18.TabIndex = 14
        Me.Button18.Text = "かみあい諸元系表示"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(8, 439)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(200, 23)
        Me.Button19.TabIndex = 15
        Me.Button19.Text = "加工諸元系表示"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(8, 470)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(200, 23)
        Me.Button23.TabIndex = 16
        Me.Button23.Text = "歯車と静止座標系"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(8, 495)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(200, 23)
        Me.Button21.TabIndex = 17
        Me.Button21.Text = "設計基準と基準座標系"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(8, 520)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(200, 23)
        Me.Button24.TabIndex = 18
        Me.Button24.Text = "歯車２と静止座標系Ⅱ"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.White
        Me.TextBox77.Location = New System.Drawing.Point(216, 40)
        Me.TextBox77.Multiline = True
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox77.Size = New System.Drawing.Size(600, 503)
        Me.TextBox77.TabIndex = 19
        Me.TextBox77.WordWrap = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(824, 40)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(480, 503)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 553)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 23)
        Me.Button2.TabIndex = 21
        Me.Button2.Text = "概要"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(8, 578)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(200, 23)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "ファイル出入力・コピー・印刷"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(8, 603)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(200, 23)
        Me.Button7.TabIndex = 23
        Me.Button7.Text = "入力・ファイル開く"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(216, 553)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(600, 150)
        Me.TextBox2.TabIndex = 24
        Me.TextBox2.WordWrap = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(824, 553)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(480, 150)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 25
        Me.PictureBox3.TabStop = False
        '
        'ホームソフト解説
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1312, 711)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button6)
        Me.Name = "ホームソフト解説"
        Me.Text = "ホームソフト解説"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
