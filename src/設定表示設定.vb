' A settings form, shown as an MDI child, that copies the user's choices into the single instance
' of 図解析図. ButtonA1 takes a magnification, either typed and range-checked or taken from a preset
' radio button, and writes it into five text boxes there. Button4 turns one radio button into a
' 1/0 flag that checks one button of each of four pairs there. Button6 and Button11 bring ホーム or
' 設定取説 to the front. Shared Instance gives every handler the same form.
Partial Public Class 設定表示設定
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label35 As Label
    Friend WithEvents RadioButton4 As RadioButton
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label38 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents RadioButton5 As RadioButton
    Friend WithEvents Label7 As Label
    Friend WithEvents RadioButton45 As RadioButton
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents RadioButton46 As RadioButton
    Friend WithEvents Panel41 As Panel
    Friend WithEvents Panel42 As Panel
    Friend WithEvents Label68 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents Label71 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents RadioButton44 As RadioButton
    Friend WithEvents RadioButton42 As RadioButton
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents Panel20 As Panel
    Friend WithEvents Panel34 As Panel
    Friend WithEvents Label140 As Label
    Friend WithEvents Panel29 As Panel
    Friend WithEvents Label152 As Label
    Friend WithEvents Label526 As Label
    Friend WithEvents PictureBox12 As PictureBox
    Friend WithEvents Label81 As Label
    Friend WithEvents Panel44 As Panel
    Friend WithEvents Panel27 As Panel
    Friend WithEvents Label83 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents Label283 As Label
    Friend WithEvents Label282 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label257 As Label
    Friend WithEvents Label281 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label239 As Label
    Friend WithEvents Label234 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label87 As Label
    Friend WithEvents Label86 As Label
    Friend WithEvents Label85 As Label

    ''' <summary>
    ''' The form is created again only when none exists yet or the old one was disposed. Only then
    ''' is it attached to MDIParent1, given its caption and shown, so later calls return the live
    ''' form without showing it again.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As 設定表示設定
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.設定表示設定
                _instance.MdiParent = MDIParent1
                ' Joining the Single to a string turns 24 into the text "24", so the caption reads
                ' "設定表示設定 24".
                Dim i As Single = 24
                _instance.Text = "設定表示設定 " & i
                _instance.Show()
            End If
            Return _instance
        End Get

    End Property

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Showing 設定取説 before selecting the tab makes the window appear first; TabPage2 is then picked
    ''' as its visible page.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        設定取説.Instance.Show()
        設定取説.Instance.BringToFront()
        設定取説.Instance.TabControl1.SelectedTab = 設定取説.Instance.TabPage2()
    End Sub

    ''' <summary>
    ''' The magnification comes from the typed text box when RadioButton35 is checked, and from the
    ''' checked preset otherwise. Both paths write the same value into TextBox1, 3, 5, 7 and 9 of
    ''' 図解析図.
    ''' </summary>
    Private Sub ButtonA1_Click(sender As Object, e As EventArgs) Handles ButtonA1.Click
        ' These are declared As Object, so the comparisons and the Text assignments below are
        ' resolved at run time.
        Dim keijinai As Object
        Dim keijisaigai As Object
        Dim keijisaidai As Object
        ' The accepted range is 0.1 to 100 inclusive. For example, 0.1 and 100 pass, while 0.05 or
        ' 150 clear the box, show the caution message and leave 図解析図 unchanged.
        If Instance.RadioButton35.Checked = True Then '任意
            keijisaigai = 0.1
            keijisaidai = 100

            If Double.TryParse(Instance.TextBox1.Text, keijinai) = True Then

            Else
                Instance.TextBox1.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "倍率を半角の数値で入力してください．"
                ' Jumping to abcd skips the range check and the copy, so text that cannot be
                ' parsed never reaches 図解析図.
                GoTo abcd
            End If

            If keijinai < keijisaigai Then
                Instance.Show()
                Instance.TextBox1.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "有効範囲内の倍率を入力してください．"
            ElseIf keijisaidai < keijinai Then
                Instance.Show()
                Instance.TextBox1.Text = ""
                各種コーション表示.Show()
                各種コーション表示.Label1.Text = "有効範囲内の倍率を入力してください．"
            Else
                図解析図.Instance.TextBox1.Text = keijinai
                図解析図.Instance.TextBox3.Text = keijinai
                図解析図.Instance.TextBox5.Text = keijinai
                図解析図.Instance.TextBox7.Text = keijinai
                図解析図.Instance.TextBox9.Text = keijinai
            End If
        Else 'その他
            ' The checks run in order 37→1, 36→2, 38→5, 39→10. If more than one were checked, the
            ' later one would win.
            If Instance.RadioButton37.Checked = True Then
                keijinai = 1
            End If
            If Instance.RadioButton36.Checked = True Then
                keijinai = 2
            End If
            If Instance.RadioButton38.Checked = True Then
                keijinai = 5
            End If
            If Instance.RadioButton39.Checked = True Then
                keijinai = 10
            End If

            図解析図.Instance.TextBox1.Text = keijinai
            図解析図.Instance.TextBox3.Text = keijinai
            図解析図.Instance.TextBox5.Text = keijinai
            図解析図.Instance.TextBox7.Text = keijinai
            図解析図.Instance.TextBox9.Text = keijinai
        End If
' Only the failed parse path jumps here; every other path reaches the end normally.
abcd:
    End Sub

    ''' <summary>
    ''' One choice from RadioButton48 is spread over four radio button pairs in 図解析図.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim hyouzi As Object
        ' hyouzi is 1 when RadioButton48 is checked and 0 otherwise.
        If Instance.RadioButton48.Checked = True Then
            hyouzi = 1
        Else
            hyouzi = 0
        End If

        ' With 1, the buttons checked are 1, 6, 4 and 8; with 0, they are 2, 5, 3 and 7. Within
        ' each pair, the lower-numbered button is not always the one chosen for 1.
        If hyouzi = 1 Then
            図解析図.Instance.RadioButton1.Checked = True
        Else
            図解析図.Instance.RadioButton2.Checked = True
        End If

        If hyouzi = 1 Then
            図解析図.Instance.RadioButton6.Checked = True
        Else
            図解析図.Instance.RadioButton5.Checked = True
        End If

        If hyouzi = 1 Then
            図解析図.Instance.RadioButton4.Checked = True
        Else
            図解析図.Instance.RadioButton3.Checked = True
        End If

        If hyouzi = 1 Then
            図解析図.Instance.RadioButton8.Checked = True
        Else
            図解析図.Instance.RadioButton7.Checked = True
        End If

    End Sub

End Class
