' Fills the form's explanation panels with Japanese help text and a matching picture for each,
' loaded from image files under the application's System/画像 folder when the form loads. The two
' ButtonE handlers swap the outline panel (TextBox4b and PictureBox4b) between its overview and a
' gear-selection explanation. Eight other buttons bring the ホーム form forward. All controls are
' reached through HomeManualForm.Instance rather than Me, so they are filled on whatever form that
' property returns. TextBox4b and PictureBox4b are shared state: Load fills them first and the two
' buttons overwrite them later.
Partial Public Class HomeManualForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause wires this to the form's Load event, so the Japanese method name has no
    ''' effect. It fills eight panels in a fixed order. Each panel's text is reset to a single line
    ''' break and then grown line by line, and then its picture is loaded from disk.
    ''' </summary>
    Private Sub ホームソフト解説_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'ホーム⇒外形 概要
        HomeManualForm.Instance.TextBox4b.Text = vbCrLf
        ' Each += builds a new string and assigns Text again. After the line above, Text is CRLF;
        ' after this line it is CRLF CRLF followed by the heading, so the heading appears on the
        ' third line with two empty lines above it.
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　－概要－"
        ' Appending only vbCrLf ends the previous line and leaves an empty line, which spaces the
        ' heading away from its body.
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　【□】ここでは，外形を示します．"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　【★】外形のシミュレーションは，歯車の形を把握しバランスよく設計する"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　　　　上で有効です．"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　【★】また，外形は設計図面作成を支援します．"
        ' This line holds only full-width spaces, so the text ends with a line that looks blank
        ' rather than stopping right after the last sentence.
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　"

        ' The path joins GetExeAppPath with forward-slash segments, which Windows file APIs accept
        ' as separators. The folder and file names, including the full-width space before 概要, must
        ' match the files on disk character for character.
        Dim PATH15 As String = GetExeAppPath() & "/" & "System" & "/画像/外形/" & "外形　概要.png"
        Dim IMG15 As Image
        ' Image.FromFile keeps the source file open until the image is disposed. A missing or
        ' unreadable file throws here, and nothing catches it. The remaining panels below would
        ' then stay empty for this load.
        IMG15 = Image.FromFile(PATH15)
        ' PictureBox4b keeps this image until ButtonE1b or ButtonE2b replaces it. Those handlers
        ' dispose the picture they replace, so this image is released on the first click of either
        ' button.
        HomeManualForm.Instance.PictureBox4b.Image = IMG15


        '基本／各種諸元
        HomeManualForm.Instance.TextBox7.Text = vbCrLf
        ' This panel follows the same text pattern as the one above. Lines wrapped in －…－ are
        ' sub-topic headings, each followed by an empty line.
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　－概要－"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】次の設計項目を計算して表示します．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　主要諸元"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　設計諸量"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　－設計諸量－"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】設計諸量は基本諸元により定まります．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】設計諸量は諸元，諸元（設計図関連），その他の諸量です．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【★】これらは設計，製作，評価する上で必要なあるいは有効な数値"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　であり重要です．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】諸元は転位等を考慮した諸元です．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】諸元は下記の種類があります．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　標準諸元"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　転位諸元"
        ' Indentation alone shows structure here: the extra full-width spaces mark 加工諸元 and 使用諸元
        ' as sub-items of 転位諸元. The TextBox has no list formatting.
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　　　　　加工諸元"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　　　　　使用諸元"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【※】詳細は諸元取説を参照ください．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　－標準諸量－"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】標準諸量は転位零，誤差無の場合の設計諸量です．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】標準諸元は標準諸量の１つです．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　－転位諸量－　　"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】転位諸量は転位や誤差がある場合の設計諸量です．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】転位や誤差等がある場合，歯面加工と使用時では軸間距離が"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　　異なり，かみあい状況も異なります．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【★】その為に，諸元を一元的に扱うのが難しくなり，数種類の諸元が"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　　必要となります．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【★】さらには，解析が相当複雑となります．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　　"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】ここでは，転位や誤差等があるときの諸元を転位諸量（転位等諸"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　　量）と呼びます．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】転位諸元は転位諸量の１つです．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】転位時の転位諸元としては加工諸元，使用諸元があります．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】加工諸元は転位や誤差がある場合の転位諸元であり，加工時の設"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　計諸元です．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】使用諸元は転位や誤差がある場合の転位諸元であり，使用時の設"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　計諸元です．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】これらの諸元は複雑，多岐に亘りますので，必要に応じて取捨選"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　　　　　択してご使用ください．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　－表示タイプ選択－"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【□】表示タイプ選択は無効です．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　－注意－"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf
        ' Readers of every panel rely on this stated default of millimetres and degrees. Keep it
        ' in step with the units the calculation screens actually display.
        HomeManualForm.Instance.TextBox7.Text += vbCrLf + "　　　【※】表記のない長さの単位はｍｍ，角度の単位は度（°）です．"
        HomeManualForm.Instance.TextBox7.Text += vbCrLf

        ' Each block declares its own path and image locals with a different suffix because they
        ' all share one procedure scope. Declaring the same name twice there would not compile.
        ' Only this block uses the bare names PATH and IMG.
        Dim PATH As String = GetExeAppPath() & "/" & "System" & "/画像/各種諸元/" & "概要.png"
        Dim IMG As Image
        IMG = Image.FromFile(PATH)
        ' This picture comes from the 各種諸元 folder and belongs with TextBox7 above.
        HomeManualForm.Instance.PictureBox7.Image = IMG

        '設計
        HomeManualForm.Instance.TextBox5b.Text = vbCrLf
        ' The trailing full-width spaces after the heading make no visible difference, but a
        ' search for the heading must include them.
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf + "　－概要－　　"
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf + "　　　【★】主要な設計の１つです．"
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf + "　　　【□】基本諸元設計時の評価の役割も果たします．"
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf + "　　　【□】下記の設計があります．"
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf
        ' These items are indented with half-width spaces, while the other panels use full-width
        ' spaces. Their alignment depends on the font the TextBox uses.
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf + "　　　         かみあい率"
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf + "　　　         切り下げ指標"
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf + "　　　         最小歯数"
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf + "　　　         各種歯幅"
        HomeManualForm.Instance.TextBox5b.Text += vbCrLf + "　　　         バックラッシュ"

        ' The file name 概要.png is the same as the one used for TextBox7, but it sits in the 各種設計
        ' folder, so the two panels get different pictures.
        Dim PATH9 As String = GetExeAppPath() & "/" & "System" & "/画像/各種設計/" & "概要.png"
        Dim IMG9 As Image
        IMG9 = Image.FromFile(PATH9)
        HomeManualForm.Instance.PictureBox5b.Image = IMG9

        '設計基準
        HomeManualForm.Instance.TextBox77.Text = vbCrLf
        ' The long run of full-width spaces after the heading is part of the string. It widens the
        ' line and has no other effect.
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　－概要－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　【□】基本の設計基準としては，設計基準面と設計基準点があります．"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　【□】歯面は設計基準点を中心に，設計基準点での歯面法線が設計基準"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　　　　面上にあるように構成され，かみあいもこの点を中心に広がります．"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　【□】設計基準としては，他にピッチ平面，ピッチ円筒等があります．"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　【□】転位歯車等でかみあい諸元の場合の設計基準は異なります．設計"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　　　　基準点は共通垂線上になくピッチ円筒はピッチ円錐になります．"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　【□】歯面構成，諸元設計，かみ合い原理等の説明は，これらの設計基準"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　　　　　を介してなされます．"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　【★】従って，設計基準は歯車を理解し設計する上で重要であるといえます．"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　【□】以下ではまず標準歯形の場合を中心に述べ，しかる後に転位歯形の"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf + "　　　　　　　場合について述べます．"
        HomeManualForm.Instance.TextBox77.Text += vbCrLf

        ' This file name ends in a full-width Ｗ and has a full-width space before 概要. Both must
        ' match the file on disk.
        Dim PATH10 As String = GetExeAppPath() & "/" & "System" & "/画像/設計基準/" & "設計基準　概要Ｗ.png"
        Dim IMG10 As Image
        IMG10 = Image.FromFile(PATH10)
        ' TextBox77 is paired with PictureBox1, so the control numbers do not match. The pairings
        ' are: 4b with 4b, 7 with 7, 5b with 5b, 77 with 1, 2 with 3, 3 with 4, 1 with 2, and 4
        ' with 5. Check the pairing before moving a block.
        HomeManualForm.Instance.PictureBox1.Image = IMG10

        '歯面基準
        HomeManualForm.Instance.TextBox2.Text = vbCrLf
        ' This panel describes the base cylinder and base plane that the tooth surface is built
        ' on.
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　－概要－"
        HomeManualForm.Instance.TextBox2.Text += vbCrLf
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　　　【□】本歯車の歯面はインボリュートヘリコイドです．"
        HomeManualForm.Instance.TextBox2.Text += vbCrLf
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　　　【□】この歯面の基準は基礎円筒と基礎平面です．"
        HomeManualForm.Instance.TextBox2.Text += vbCrLf
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　　　【★】基礎円筒と基礎平面は歯面の設計，加工等を考える上で重要な要素"
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　　　　　　　です．"
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　　　【★】また，切り下げを考える上での重要な要素となります．"
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　　　　　　"
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　　　【□】ここでは，この基礎円筒と基礎平面を示します．"
        HomeManualForm.Instance.TextBox2.Text += vbCrLf
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　　　【□】以下ではまず標準歯形の場合を中心に述べ，しかる後に転位歯形の"
        HomeManualForm.Instance.TextBox2.Text += vbCrLf + "　　　　　　　場合について述べます．"

        ' Like the others, this load throws if the file is absent, and the three panels that
        ' follow would not be filled.
        Dim PATH11 As String = GetExeAppPath() & "/" & "System" & "/画像/歯面基準/" & "歯面基準　概要Ｗ.png"
        Dim IMG11 As Image
        IMG11 = Image.FromFile(PATH11)
        HomeManualForm.Instance.PictureBox3.Image = IMG11

        '歯面
        HomeManualForm.Instance.TextBox3.Text = vbCrLf
        ' TextBox3's picture goes to PictureBox4, not PictureBox3.
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　－概要－"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　【□】本歯車の歯面はウォームおよびホイール共にインボリュートヘリコイド"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　　　　です．"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　【★】この歯面により，歯形論的に正確なかみあいが可能となります．"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　【□】正確なかみあいとは常に歯車１，２の角速度比が一定であるということ"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　　　　です．"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　【□】角速度比が一定でないと荷重変動，騒音等が発生します．"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　【□】従って，正しい歯面を確保することは重要となります．"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　【★】ここでは，正確に計算されたインボリュートヘリコイド歯面を多面的に"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　　　　示します．"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　【□】以下ではまず標準歯形の場合を中心に述べ，しかる後に転位歯形の"
        HomeManualForm.Instance.TextBox3.Text += vbCrLf + "　　　　　　　場合について述べます．"

        ' The 歯面 folder and file name follow the same naming as the 歯面基準 image above, with a
        ' full-width space and a full-width Ｗ.
        Dim PATH12 As String = GetExeAppPath() & "/" & "System" & "/画像/歯面/" & "歯面　概要Ｗ.png"
        Dim IMG12 As Image
        IMG12 = Image.FromFile(PATH12)
        HomeManualForm.Instance.PictureBox4.Image = IMG12

        '会線
        HomeManualForm.Instance.TextBox1.Text = vbCrLf
        ' TextBox1 holds the longest explanation here, covering both the contact path and the
        ' contact lines on the basic rack.
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　－概要－"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【□】ウォームとホイールの一対の歯面は点接触します．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【□】接触点は回転と共に空間に接触点軌跡線を描きます．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【□】この接触点軌跡線は会線とよばれます．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【★】会線はかみあいの評価要素として重要です．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【★】会線は歯幅の基準としても応用されます．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【□】ここでは，会線に関するシミュレーション結果を示します．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【□】この会線は設計基準点を通る直線で各接触点での共通歯面法線に一"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　　　　致します．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【★】従って，会線は歯面の動力伝達，強度等を考える上でも重要です．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【□】本歯車はラックにより間接創成された歯車と見なせます．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【□】基準ラック上にはウォームとの接触線およびホイールとの接触線が描"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　　　　かれ，２つの接触線の交点が接触点となります．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【□】ここでは，この接触線および回転と共に空間上に描かれる接触線軌跡"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　　　　面についても示します．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【★】基準ラックを介したかみあい原理は歯面加工上の重要な基礎理論とな"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　　　　り，接触線は歯面の形成母線となります．"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　【□】以下ではまず標準歯形の場合を中心に述べ，しかる後に転位歯形の"
        HomeManualForm.Instance.TextBox1.Text += vbCrLf + "　　　　　　　場合について述べます．"

        ' Unlike the earlier files, this name has two half-width spaces between 会線 and 概要. The
        ' string must keep exactly that spacing to find the file.
        Dim PATH13 As String = GetExeAppPath() & "/" & "System" & "/画像/会線/" & "会線  概要Ｗ.png"
        Dim IMG13 As Image
        IMG13 = Image.FromFile(PATH13)
        ' TextBox1's picture goes to PictureBox2.
        HomeManualForm.Instance.PictureBox2.Image = IMG13

        '触線
        HomeManualForm.Instance.TextBox4.Text = vbCrLf
        ' This panel describes the contact trace on each tooth surface. It is the last text built
        ' in this handler.
        HomeManualForm.Instance.TextBox4.Text += vbCrLf + "　－概要－"
        HomeManualForm.Instance.TextBox4.Text += vbCrLf
        HomeManualForm.Instance.TextBox4.Text += vbCrLf + "　　　【□】歯面上の接触点の軌跡線は触線とよばれます．"
        HomeManualForm.Instance.TextBox4.Text += vbCrLf + "　　　　　　"
        HomeManualForm.Instance.TextBox4.Text += vbCrLf + "　　　【□】一対の触線は接触点軌跡線上で接触しながら回転を伝えます．"
        HomeManualForm.Instance.TextBox4.Text += vbCrLf
        HomeManualForm.Instance.TextBox4.Text += vbCrLf + "　　　【□】ここでは，この触線および回転と共に空間上に描かれる触線の軌跡を"
        HomeManualForm.Instance.TextBox4.Text += vbCrLf + "　　　　　　示します．"
        HomeManualForm.Instance.TextBox4.Text += vbCrLf
        HomeManualForm.Instance.TextBox4.Text += vbCrLf + "　　　【□】歯面上の歯当たりはこの触線に沿ってなされます．"
        HomeManualForm.Instance.TextBox4.Text += vbCrLf
        HomeManualForm.Instance.TextBox4.Text += vbCrLf + "　　　【★】従って，触線は歯面の動力伝達，強度，磨耗等を考える上で重要です．"
        HomeManualForm.Instance.TextBox4.Text += vbCrLf
        HomeManualForm.Instance.TextBox4.Text += vbCrLf + "　　　【□】以下ではまず標準歯形の場合を中心に述べ，しかる後に転位歯形の"
        HomeManualForm.Instance.TextBox4.Text += vbCrLf + "　　　　　　　場合について述べます．"

        ' This name again uses two half-width spaces, matching the 会線 image rather than the
        ' full-width spacing used elsewhere.
        Dim PATH14 As String = GetExeAppPath() & "/" & "System" & "/画像/触線/" & "触線  概要Ｗ.png"
        Dim IMG14 As Image
        IMG14 = Image.FromFile(PATH14)
        ' This is the last assignment. If any earlier FromFile throws, this picture and the panels
        ' after that point are not set.
        HomeManualForm.Instance.PictureBox5.Image = IMG14


    End Sub

    ''' <summary>
    ''' The Handles clause attaches this to ButtonESb, not a button named ButtonES, so the wiring
    ''' follows that clause and not the method name. It makes the ホーム instance visible and raises it
    ''' above other windows. This form stays open behind it.
    ''' </summary>
    Private Sub ButtonES_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonESb.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub
    ''' <summary>
    ''' The same two calls as ButtonES_Click. Every home button repeats them, so changing how the
    ''' user returns home means editing all eight handlers.
    ''' </summary>
    Private Sub ButtonDS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDS2.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Wired to ButtonFSb; the name again differs from the method name.
    ''' </summary>
    Private Sub ButtonFS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFSb.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Show does nothing further if ホーム is already visible, and BringToFront still raises it.
    ''' </summary>
    Private Sub ButtonAH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same return-to-home behaviour as the handlers above.
    ''' </summary>
    Private Sub ButtonBH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same return-to-home behaviour as the handlers above.
    ''' </summary>
    Private Sub ButtonCH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Same return-to-home behaviour as the handlers above.
    ''' </summary>
    Private Sub ButtonDH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' This is the last of the eight identical home handlers.
    ''' </summary>
    Private Sub ButtonEH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEH.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub




    ''' <summary>
    ''' Restores the outline panel's overview after ButtonE2b has replaced it. The text and image
    ''' file are copied from the first block of the Load handler, so wording or path changes must be
    ''' made in both places.
    ''' </summary>
    Private Sub ButtonE1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE1b.Click
        ' Assigning with = throws away the current explanation, so repeated clicks rebuild the
        ' same text instead of piling it up.
        HomeManualForm.Instance.TextBox4b.Text = vbCrLf
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　－概要－"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　【□】ここでは，外形を示します．"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　【★】外形のシミュレーションは，歯車の形を把握しバランスよく設計する"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　　　　上で有効です．"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　【★】また，外形は設計図面作成を支援します．"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　"

        Dim PATH15 As String = GetExeAppPath() & "/" & "System" & "/画像/外形/" & "外形　概要.png"
        Dim IMG15 As Image
        ' The new image is loaded before the current one is touched. If FromFile throws, the panel
        ' keeps the picture it already shows.
        IMG15 = Image.FromFile(PATH15)
        ' The current picture is captured first, because the next line drops the PictureBox's
        ' reference to it.
        Dim OLD15 As Image = HomeManualForm.Instance.PictureBox4b.Image
        HomeManualForm.Instance.PictureBox4b.Image = IMG15
        ' Disposal happens only after the PictureBox points at the new image, so it never paints a
        ' disposed picture. This releases the file handle and image memory. The check skips the
        ' case where the box had no picture yet. Each click loads a fresh copy from disk.
        If OLD15 IsNot Nothing Then OLD15.Dispose()
    End Sub




    ''' <summary>
    ''' Replaces the outline panel with the gear-selection explanation. Tracing the text: vbCrLf,
    ''' then vbCrLf, then vbCrLf plus the heading gives three line breaks, so this heading sits on
    ''' the fourth line, one lower than the overview heading.
    ''' </summary>
    Private Sub ButtonE2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonE2b.Click
        HomeManualForm.Instance.TextBox4b.Text = vbCrLf
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　－歯車選択 －"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　【□】外形を表示したい歯車をウォーム，ホイール，ラックの中から選択"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　　　　します．複数選択が可能です．"
        HomeManualForm.Instance.TextBox4b.Text += vbCrLf + "　　　"


        ' 設定.png sits in the same 外形 folder as the overview image that ButtonE1b loads.
        Dim PATH1 As String = GetExeAppPath() & "/" & "System" & "/画像/外形/" & "設定.png"
        Dim IMG1 As Image
        IMG1 = Image.FromFile(PATH1)
        ' The outgoing picture may be the overview image from Load or ButtonE1b, or an earlier
        ' copy from this handler.
        Dim OLD1 As Image = HomeManualForm.Instance.PictureBox4b.Image
        HomeManualForm.Instance.PictureBox4b.Image = IMG1
        ' This uses the same dispose-after-swap order as ButtonE1b. Switching back and forth
        ' between the two buttons therefore never leaves an earlier image holding its file open.
        If OLD1 IsNot Nothing Then OLD1.Dispose()



    End Sub
End Class
