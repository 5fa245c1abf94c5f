' Button35 shows help on two ways of building a worm gear design around existing gears: it writes
' the steps into TextBox45 and shows a matching diagram in PictureBox2, both on the form reached
' through Instance.
Partial Public Class 設計基本諸元設計
    Inherits System.Windows.Forms.Form


    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        ' Plain assignment rather than append, so earlier help text in the box is cleared before
        ' the page is rebuilt.
        Instance.TextBox45.Text = vbNewLine
        ' Method 1 reuses either an existing worm or an existing wheel, and the listed inputs
        ' differ by which one is kept.
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　－既存の歯車を利用する方法１－　　"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　【※】 既存のウォームかホィールを活用する方法"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　【★】 手順"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　１．優先３諸元を選定その値を入力して設計します．"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　２．ウォームの場合，基準面の傾き，基準点の位置，モジュールの中か"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　　　ら２つ選び値を入力します．次に，軸間距離，回転比の内１つ選び値"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　　　を入力します．"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　３．ホイールの場合，回転比，基準面の傾き，モジュールの中から２つ"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　　　選び値を入力します．次に，軸間距離，設計基準点の位置の内１つ"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　　　選び値を入力します．"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　　"
        ' Method 2 keeps both gears, so helix direction, lead and helix angle, normal module and
        ' normal pressure angle must match before choosing the three priority values.
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　－既存の歯車を利用する方法２－　　"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　【※】 既存のウォームとホィールの両方を活用する方法"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　【★】 手順"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　１．両歯車のねじれ方向，ウｫームの進み角とホｲールのねじれ角を同一"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　　　にとります．"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　２．両歯車の歯直角モジュール，および歯直角圧力角を同一にとります．"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine & "　　　　　　　３．優先３諸元を選定しその値を入力して設計します．"
        Instance.TextBox45.Text = Instance.TextBox45.Text & vbNewLine

        'exeファイルがあるパス
        Dim appPath As String = GetExeAppPath()

        ' The image path is built from the folder GetExeAppPath returns, with forward-slash
        ' separators, under System/画像.
        Dim strFilePath As String = appPath & "/" & "System" & "/" & "画像" & "/" & "基本諸元設計(方法)" & "/" & "既存歯車利用方法.png"
        ' Image.FromFile throws if the file is missing or not a valid image, and it keeps the file
        ' open until the image is disposed.
        Dim img As System.Drawing.Image = System.Drawing.Image.FromFile(strFilePath)
        Dim oldImg As System.Drawing.Image = Instance.PictureBox2.Image
        Instance.PictureBox2.Image = img
        ' The old image is disposed only after the new one is assigned, so the PictureBox never
        ' paints a disposed image, and repeated clicks do not leak image handles.
        If oldImg IsNot Nothing Then oldImg.Dispose()


    End Sub


End Class
