' Help handlers for three tabs of a manual form. Each click clears one help text box, refills it
' with fixed Japanese instruction lines, and then loads a matching PNG from the System/画像 folder
' under the executable into the picture box beside it. The analysis III data input buttons write
' to TextBox1 and PictureBox2, the DXF conversion buttons to TextBox7 and PictureBox8, and the
' animation button to TextBox2 and PictureBox3. Every handler writes through Instance rather than
' Me, so the text and image go to whatever form that reference holds. The handlers share nothing
' beyond those controls, so any click order works: each click replaces the previous text and image
' of its panel.
Partial Public Class HomeManualForm2
    Inherits System.Windows.Forms.Form

#Region "解析Ⅲ"

    ''' <summary>
    ''' 入力する
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button11.Click
        ' Assigning here, rather than appending, discards the previous button's text. Because the
        ' next piece also starts with vbCrLf, the box opens with two empty lines before the first
        ' heading.
        Instance.TextBox1.Text = vbCrLf
        ' Each appended piece starts with vbCrLf, so it becomes its own line. Each += builds a new
        ' string and assigns it back to the control, so the box is rewritten once per line.
        Instance.TextBox1.Text += vbCrLf & "　－操作手順⑤－"
        Instance.TextBox1.Text += vbCrLf
        ' Steps ⑤ to ⑦ cover the GO button, choosing a file in the open dialog, and the tooth
        ' surface then appearing on screen.
        Instance.TextBox1.Text += vbCrLf & "　　　【□】解析ＧＯのボタンを押します．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】エクスプローラーの画面が表示されます．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　－操作手順⑥－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　　　【□】入力するファイルを選択し，開くをクリックします．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　－操作手順⑦－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　　　【□】歯面が画面に表示されます．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"

        ' The path is the executable folder returned by GetExeAppPath plus a relative part with
        ' forward slashes, which Windows file APIs accept as separators. The subfolder データ入力
        ' groups the images for this panel.
        Dim myPng As String = GetExeAppPath() & "/System/画像/データ入力/入力.png"
        ' Image.FromFile throws FileNotFoundException when the PNG is missing and
        ' OutOfMemoryException when the file is not a valid image, and nothing here catches
        ' either. Because the text is filled first, the new instructions are already shown if that
        ' error surfaces. The file stays locked for as long as the Image object exists.
        Dim img As Image = Image.FromFile(myPng)
        Instance.PictureBox2.Image = img
    End Sub

    ''' <summary>
    ''' データを入力する
    ''' </summary>
    Private Sub ButtonB3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonB3.Click
        ' The data input text explains how tooth surface 1 (worm) and tooth surface 2 (wheel) are
        ' read from text files placed in the program's input data folder under fixed output file
        ' names.
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　－データ入力－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　　　【□】ここでは，以下の手順で歯面１（ウォーム歯面），歯面２（ホイール歯面）"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　の数値データを入力します．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　－データ入力①－"
        Instance.TextBox1.Text += vbCrLf
        ' The two bullets depend on the source file name. If it already matches the expected name,
        ' copy the file and overwrite. If it does not, copy it, rename it to the expected name,
        ' and then overwrite.
        Instance.TextBox1.Text += vbCrLf & "　　　【□】入力ファイル名が下記の出力ファイル名と同じ場合は，ファイルをコピー"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　し，本ソフトの入力データフォルダーにいれて上書きします．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　原歯面１データ"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　原歯面２データ"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　　　【□】入力ファイル名が異なる場合は，ファイルをコピーし，名前を出力ファイル，"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　名に変更した上で，本ソフトの入力データフォルダーにいれて上書きしま"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　す．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　－データ入力②－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　　　【□】解析ボタンをクリックすると，歯面データが入力されます．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】同時に，歯面が画面に表示されます．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        ' Only text files written by this program, or files in the same format, are described as
        ' readable. The basic specifications must match the ones used when the data was created.
        Instance.TextBox1.Text += vbCrLf & "　　　【□】入力可能ファイルは本ソフトにより出力されたテキストファイルか，同形"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　式のテキストファイルです．"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　　　【□】基本諸元はデータ作成時の基本諸元に設定してください．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】歯面データは右図に示すように歯面を静止座標で表したものです．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"

        ' The image loads the same way as in the other handlers. This one is the figure the text
        ' calls the right-hand diagram, where the tooth surface is given in stationary
        ' coordinates.
        Dim myPng As String = GetExeAppPath() & "/System/画像/データ入力/データ入力.png"
        Dim img As Image = Image.FromFile(myPng)
        Instance.PictureBox2.Image = img
    End Sub

    ''' <summary>
    ''' 入力データ
    ''' </summary>
    Private Sub ButtonB4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonB4.Click
        ' This text lays out the input text file line by line: field count, quoting, line type
        ' codes and the order of fields on a data line.
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　－入力データ－"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　　　【□】出力データを参考としてください．"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】右図に入力データの例を示します．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        ' Each line holds 50 comma-separated fields. Numbers are written bare, text goes inside
        ' double quotes, and an empty field is written as two quote marks.
        Instance.TextBox1.Text += vbCrLf & "　　　【□】1行のデータは「，」により５０に区切ります．数値はそのまま，文字は２"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　つの引用符の内側にいれて入力します．空データは２つの引用符を入力"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　します．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' The third field sets the line type: 0 is a description line, 1 or 11 is a data line, and
        ' 9 is the end line. Data lines and the end line are required, and the first line carries
        ' the software name in its fourth field.
        Instance.TextBox1.Text += vbCrLf & "　　　【□】各行の３番目のデータに「0」等を付与します．「0」は説明行，「1」および"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　「11」はデータ行，「9」は終了行です．データ行，終了行は必須です．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】1行目は，４番目のスペースに下記のソフト名を記入します．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　ＷＩウォームギヤ解析ソフト"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        ' In the example, each curve gets one description line followed by its point lines, and
        ' the file closes with a single end line.
        Instance.TextBox1.Text += vbCrLf & "　　　【□】データは，下記のように，曲線（説明行）毎に曲線上の各点の3次元座標"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　の位置データ（データ行）を順に入力します．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　曲線（説明行）"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　位置データ（データ行）"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　位置データ（データ行）"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　曲線（説明行）"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　位置データ（データ行）"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　位置データ（データ行）"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　－－－－－－"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　終了行"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】説明行，終了行は３番目のデータ「0」，「9」が必須であとは自由です．"
        ' A data line lists, in order, the line number, a "D=" label and the D value, the curve
        ' number label and value, the point number label and value, and then X, Y and Z
        ' label/value pairs. D is 11 on a curve's first point and 1 on every other point, and X1
        ' may be X2 instead.
        Instance.TextBox1.Text += vbCrLf & "　　　【□】データ行ではつぎの順に入力します．Ｄの値，X1の値，Y1の値，Z1の値"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　は必須です．Ｄの値は「1」で，特に曲線毎の最初のデータは「11」です．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　ラインNo."
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　Ｄ＝"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　Ｄの値"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　曲線No.="
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　曲線Noの値"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　曲線上の点No.="
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　曲線上の点No.の値"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　X1＝　　　　 ：またはX2，以下同様"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　X1の値"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　Y1＝"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　Y1の値"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　Z1＝"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　　Z1の値"

        ' This loads the 入力データ image, which the text presents as the example input file.
        Dim myPng As String = GetExeAppPath() & "/System/画像/データ入力/入力データ.png"
        Dim img As Image = Image.FromFile(myPng)
        Instance.PictureBox2.Image = img
    End Sub

    ''' <summary>
    ''' 転位歯形の場合
    ''' </summary>
    Private Sub ButtonB5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonB5.Click
        ' For profile-shifted teeth, input works the same as in the standard case. The display
        ' follows the machining specifications, whose center distance equals that of a standard
        ' gear.
        Instance.TextBox1.Text = vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　－転位歯形の場合－"
        Instance.TextBox1.Text += vbCrLf & "　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】右図は転位歯形の場合の入力の例です．"
        Instance.TextBox1.Text += vbCrLf & "　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】入力の仕方は標準の場合と比べて基本的に変わりません．"
        Instance.TextBox1.Text += vbCrLf & "　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】転位表示タイプは加工諸元系表示に従います．"
        Instance.TextBox1.Text += vbCrLf & "　　　"
        Instance.TextBox1.Text += vbCrLf & "　－加工諸元系表示－　　"
        Instance.TextBox1.Text += vbCrLf
        Instance.TextBox1.Text += vbCrLf & "　　　【□】表示は加工諸元に従います．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】加工諸元は歯車諸元と異なり軸間距離が標準歯車と同じです．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        ' The design reference point lies on the common perpendicular of the gear axes. The
        ' analysis figure S uses it as its origin, and the pitch cylinder and tooth surfaces pass
        ' through it.
        Instance.TextBox1.Text += vbCrLf & "　　　【□】加工諸元の設計基準点は歯車軸の共通垂線上にあり，この点を中"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　　心に表示されます．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】解析図Ｓはこの点を原点として構成された基準座標に従います．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"
        Instance.TextBox1.Text += vbCrLf & "　　　【□】ピッチ円筒，歯面等はこの設計基準点を通ります．"
        Instance.TextBox1.Text += vbCrLf & "　　　　　　"

        Dim myPng As String = GetExeAppPath() & "/System/画像/データ入力/転位歯形.png"
        Dim img As Image = Image.FromFile(myPng)
        Instance.PictureBox2.Image = img
    End Sub

#End Region

#Region "データ変換"

    ''' <summary>
    ''' 概要
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button31.Click
        ' The DXF conversion panel uses TextBox7 and PictureBox8 instead of TextBox1 and
        ' PictureBox2, so its text never overwrites the data input panel.
        Instance.TextBox7.Text = vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　－概要－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【★】出力データをＤＸＦデータに変換します．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　－注意－"
        Instance.TextBox7.Text += vbCrLf
        ' The notes warn that conversion uses the current design reference point and coordinate
        ' system. These may differ from the ones in effect when the input surface was written out,
        ' and shifted profiles use the machining specifications.
        Instance.TextBox7.Text += vbCrLf & "　　　【※】設計基準点，基準座標系は現在の設定値に従います．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【※】従って，入力した歯面の出力時の設計基準点，基準座標系とは必"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　ずしも一致しません．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【※】転位諸元の場合は加工諸元です．"
        Instance.TextBox7.Text += vbCrLf

        Dim myPng As String = GetExeAppPath() & "/System/画像/データ変換/概要.png"
        Dim img As Image = Image.FromFile(myPng)
        Instance.PictureBox8.Image = img
    End Sub

    ''' <summary>
    ''' 解析
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button30.Click
        ' Steps ① to ④ of the conversion: choose DXF conversion under analysis III on the home
        ' screen, open the detailed settings, adjust them, and return home. Adjusting is optional,
        ' but the display follows the gear set there.
        Instance.TextBox7.Text = vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　－解析－　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】ここでは，歯面データをＤＸＦに変換します．"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　－操作手順①－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】ホームの解析選択で解析ⅢのＤＦＸ変換を選択します．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　－操作手順②－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】ホームの解析選択で解析Ⅲの詳細設定をクリックします．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】クリックすると詳細設定画面が表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　－操作手順③－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】詳細設定画面に従って各種設定します．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】設定画面での設定は必ずしも必要ではありませんが，画面の表"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　示は設定歯車として表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　－操作手順④－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】ホームへのボタンを押してホームに戻ります．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"

        Dim myPng As String = GetExeAppPath() & "/System/画像/データ変換/詳細設定.png"
        Dim img As Image = Image.FromFile(myPng)
        Instance.PictureBox8.Image = img
    End Sub

    ''' <summary>
    ''' データ変換
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button29.Click
        ' Steps ⑤ to ⑨ run through two file dialogs in order. The GO button first asks for the
        ' source file to convert, then asks where to save the result (pick a file or type a name),
        ' and the converted surface is then displayed.
        Instance.TextBox7.Text = vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　－操作手順⑤－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】解析ＧＯのボタンを押します．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】エクスプローラーの画面が表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　－操作手順⑥－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】入力するファイル（変換対象ファイル）を選択し，開くをクリックしま"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　す．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　－操作手順⑦－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】再度エクスプローラーの画面が表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　－操作手順⑧－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】保存するファイル（変換データの保存ファイル）を選択し，保存をク"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　リックします．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　　　【□】または，保存するファイル名を記入し，保存をクリックします．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"
        Instance.TextBox7.Text += vbCrLf & "　－操作手順⑨－"
        Instance.TextBox7.Text += vbCrLf
        Instance.TextBox7.Text += vbCrLf & "　　　【□】ファイルが変換され歯面が画面に表示されます．"
        Instance.TextBox7.Text += vbCrLf & "　　　　　　"

        ' This is the conversion image from the データ変換 subfolder, shown in the same picture box as
        ' the other conversion steps.
        Dim myPng As String = GetExeAppPath() & "/System/画像/データ変換/変換.png"
        Dim img As Image = Image.FromFile(myPng)
        Instance.PictureBox8.Image = img
    End Sub

#End Region

#Region "動画制作"

    ''' <summary>
    ''' 概要
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button13.Click
        ' The animation production overview goes to TextBox2, with its image in PictureBox3.
        Instance.TextBox2.Text = vbCrLf
        Instance.TextBox2.Text += vbCrLf & "　－概要－"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf & "　　　【★】かみあい動画により接触状況を把握することができます．　　　　"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf & "　　　【□】ここでは，かみあい動画のコマを制作します．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf & "　　　【※】制作には時間がかかります． "
        Instance.TextBox2.Text += vbCrLf
        ' The notes say that making the meshing animation frames takes time, and that setting the
        ' variable division multiplier to 1 or less shortens it at the cost of accuracy.
        Instance.TextBox2.Text += vbCrLf & "　　　【※】時間を短縮する場合は，表示設定で変数分割数の倍率を１以下 "
        Instance.TextBox2.Text += vbCrLf & "　　　　　　　に設定してください．"
        Instance.TextBox2.Text += vbCrLf
        Instance.TextBox2.Text += vbCrLf & "　　　【※】但し，精度は下がります． "
        Instance.TextBox2.Text += vbCrLf

        Dim myPng As String = GetExeAppPath() & "/System/画像/動画制作/概要.png"
        Dim img As Image = Image.FromFile(myPng)
        Instance.PictureBox3.Image = img
    End Sub

#End Region

End Class
