' Shows help pages for three screens, each made of a text block and a screenshot. Every click
' handler builds its page the same way: it replaces the text box contents, then loads a PNG from
' under the application path into the matching picture box. ButtonF2 and ButtonF3 write to
' TextBox6 and PictureBox6. Button2, Button1 and Button3 write to TextBox7 and PictureBox7.
' Button6 and Button7 write to TextBox8 and PictureBox8. Handlers that share a pair overwrite each
' other, so whichever was clicked last is what the pair shows.
Partial Public Class 図取説
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These two controls are the output pair for the ButtonF2 and ButtonF3 pages; neither handler
    ''' reads their old contents, they only replace them.
    ''' </summary>
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' All writes go through Instance rather than Me, so they reach whichever form Instance refers
    ''' to; if that is a different object, the form whose button was clicked keeps its own boxes
    ''' unchanged.
    ''' </summary>
    Private Sub ButtonF2_Click(sender As Object, e As EventArgs) Handles ButtonF2.Click

        ' Plain assignment discards the previous page's text, so pages never pile up. The lone
        ' vbCrLf leaves an empty first line, and because every entry starts with its own vbCrLf,
        ' each bare "&= vbCrLf" line adds one blank line between entries.
        Instance.TextBox6.Text = vbCrLf

        Instance.TextBox6.Text &= vbCrLf & "　－倍率－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】図の倍率を指定します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】（0.1～100）は指定可能な倍率の範囲を示します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－フィードバック－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】歯数や転位係数をフィードバックします．"
        Instance.TextBox6.Text &= vbCrLf
        ' One long entry is split over three appends; the continuation lines start with extra
        ' full-width spaces so they sit indented under the entry's text in the box.
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】解析結果に基づき歯数や転位係数を変更する場合，記入欄"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　に変更値を記入の上，フィードバックボタンをクリックしてくだ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　さい．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】基本諸元設計画面に移動し，歯数や転位係数の欄に数値を代"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　入しますますので，再設計を続行してください．"
        Instance.TextBox6.Text &= vbCrLf


        ' The image path is made by plain string joining onto whatever GetExeAppPath returns, so
        ' the file must exist at exactly that relative location.
        Dim img As String = GetExeAppPath() & "/System/画像/特性図/詳細設定.png"
        ' Image.FromFile raises FileNotFoundException for a missing file and OutOfMemoryException
        ' for a file that is not a valid image. The text was written first, so if loading fails
        ' the new text stays beside the previous picture.
        Dim image1 As Drawing.Image = Drawing.Image.FromFile(img)
        Instance.PictureBox6.Image = image1
    End Sub

    ''' <summary>
    ''' Builds the page with the same steps as ButtonF2_Click into the same pair; only the text and
    ''' the image file differ.
    ''' </summary>
    Private Sub ButtonF3_Click(sender As Object, e As EventArgs) Handles ButtonF3.Click

        Instance.TextBox6.Text = vbCrLf

        Instance.TextBox6.Text &= vbCrLf & "　－ボタン類（左上部）－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】Ｎｅｘｔ　解析図へ　　：次の解析結果を示す解析図へ移動します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ戻ります．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－詳細設定（左中部）　：左の目次「詳細設定」参照ください．－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－諸量（左下部）－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】諸量を表示します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　－図表示（右主要部）－"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】平面図　　：平面図を表示します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】正面図　　：正面図を表示します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】右側面図　　：右側面図を表示します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【★】斜視図　　：斜視図を表示します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】座標　　：切り下げの解析の場合，図中の座標は転位係数をＸ"
        Instance.TextBox6.Text &= vbCrLf & "　　　　　　　　　　　　　軸，歯数をＹ軸，切り下げ指標をＺ軸とする座標です．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】コピー　　：クリップボードにコピーされます．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】印刷　　：図を印刷します．"
        Instance.TextBox6.Text &= vbCrLf
        Instance.TextBox6.Text &= vbCrLf & "　　　【□】プレビュー　　：図印刷のプレビューです．"
        Instance.TextBox6.Text &= vbCrLf


        Dim img As String = GetExeAppPath() & "/System/画像/特性図/特性図.png"
        Dim image1 As Drawing.Image = Drawing.Image.FromFile(img)
        Instance.PictureBox6.Image = image1
    End Sub

    ''' <summary>
    ''' Button2, Button1 and Button3 rebuild the TextBox7 and PictureBox7 pair in the same way, each
    ''' loading its own image from the 動画立体図 folder.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text &= vbCrLf & "　－概要－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【★】動画図には歯面のかみあい動画が再生されます．"
        Instance.TextBox7.Text &= vbCrLf

        Dim img As String = GetExeAppPath() & "/System/画像/動画立体図/概要.png"
        Dim image1 As Drawing.Image = Drawing.Image.FromFile(img)
        Instance.PictureBox7.Image = image1
    End Sub

    ''' <summary>
    ''' The settings page has two entries. Each entry gets a heading line, a blank line and then its
    ''' body line or lines.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text &= vbCrLf & "　－回数－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】再生時の繰り返し再生の回数を設定します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－スピード－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】再生時のスピードを設定します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】数値の１が標準で，1より大きいと早く，小さいと遅くなります．"
        Instance.TextBox7.Text &= vbCrLf

        Dim img As String = GetExeAppPath() & "/System/画像/動画立体図/詳細設定.png"
        Dim image1 As Drawing.Image = Drawing.Image.FromFile(img)
        Instance.PictureBox7.Image = image1
    End Sub

    ''' <summary>
    ''' Fills TextBox7 with several headed sections; the lone "&amp;= vbCrLf" after each body line
    ''' keeps a blank line before the next heading.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Instance.TextBox7.Text = vbCrLf

        Instance.TextBox7.Text &= vbCrLf & "　－ボタン類（上部右）－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－制作（左側）－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】動画作成には時間がかかります．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】制作進度は動画作成の進度状況をパーセンテージで示します．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　－再生（右側）－"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】再生ボタンを押すことにより動画が再生されます．"
        Instance.TextBox7.Text &= vbCrLf
        Instance.TextBox7.Text &= vbCrLf & "　　　【□】設定は左の目次「詳細設定」を参照ください．．"
        Instance.TextBox7.Text &= vbCrLf

        Dim img As String = GetExeAppPath() & "/System/画像/動画立体図/動画図.png"
        Dim image1 As Drawing.Image = Drawing.Image.FromFile(img)
        Instance.PictureBox7.Image = image1
    End Sub

    ''' <summary>
    ''' Button6 and Button7 rebuild the third pair, TextBox8 and PictureBox8, with the same reset,
    ''' append and load steps.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Instance.TextBox8.Text = vbCrLf

        Instance.TextBox8.Text &= vbCrLf & "　－概要－"
        Instance.TextBox8.Text &= vbCrLf
        Instance.TextBox8.Text &= vbCrLf & "　　　【★】立体図には歯面の立体画が表示されます．"
        Instance.TextBox8.Text &= vbCrLf

        Dim img As String = GetExeAppPath() & "/System/画像/動画立体図/立体概要.png"
        Dim image1 As Drawing.Image = Drawing.Image.FromFile(img)
        Instance.PictureBox8.Image = image1
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Instance.TextBox8.Text = vbCrLf

        Instance.TextBox8.Text &= vbCrLf & "　－ボタン類（上部右）－"
        Instance.TextBox8.Text &= vbCrLf
        Instance.TextBox8.Text &= vbCrLf & "　　　【□】Back　ホームへ　　：ホームへ移動します．"
        Instance.TextBox8.Text &= vbCrLf
        Instance.TextBox8.Text &= vbCrLf & "　　　【□】HELP　取説　　：HELP（取説）へ移動します．"
        Instance.TextBox8.Text &= vbCrLf

        ' This is the same folder that Button6 uses but a different file, so the two handlers
        ' alternate the picture in PictureBox8.
        Dim img As String = GetExeAppPath() & "/System/画像/動画立体図/立体図.png"
        Dim image1 As Drawing.Image = Drawing.Image.FromFile(img)
        Instance.PictureBox8.Image = image1
    End Sub
End Class
