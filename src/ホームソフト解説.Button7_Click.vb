' Shows a help page when Button7 is clicked: it writes fixed explanatory text about input ranges,
' half-width digit entry, clearing of out-of-range values and a caution on opening files into
' TextBox2 of Instance, then loads an image into PictureBox3.
Imports Screwgear41.ホームソフト解説
Imports System.Drawing.Drawing2D
Partial Public Class ホームソフト解説
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' This assignment discards the box's earlier contents, and each later line appends.
        Instance.TextBox2.Text = vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　－入力－"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】記入部の右側（）または取説に入力範囲が示されています．この"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　範囲で入力してください．アンバランスを防ぎ，最適な値の入力を"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　助けます．また，誤動作を防ぐことができます．"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】入力は半角数字で入力してください．"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】入力の値あるいは計算値が範囲外の場合は，関連する実行ボタ"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　ンが押されたとき入力値あるいは関連入力値がクリアされます．"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　－ファイル　開く－"
        Instance.TextBox2.Text &= vbNewLine
        Instance.TextBox2.Text &= vbNewLine & "　　　【□】任意のアクションボタン（四角ボタン）をクリックした後に選択ボタ"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　ン（丸ボタン）を変更してファイルを開いた場合，最後の変更箇所"
        Instance.TextBox2.Text &= vbNewLine & "　　　　　　への入力がされませんのでご注意ください．"
        Instance.TextBox2.Text &= vbNewLine

        Dim 注意事項 As String = GetExeAppPath() & "/System/画像/注意事項/注意事項.png"
        ' Image.FromFile throws if the file is missing or unreadable, leaving the earlier picture
        ' shown, and it keeps the file locked while the image exists.
        Dim mimgs As Image = Image.FromFile(注意事項)
        Dim oldImg As Image = Instance.PictureBox3.Image
        Instance.PictureBox3.Image = mimgs
        ' The old image is disposed only after the control holds the new one, so repeated clicks
        ' do not leak images or show a disposed one.
        If oldImg IsNot Nothing Then oldImg.Dispose()
    End Sub

End Class
