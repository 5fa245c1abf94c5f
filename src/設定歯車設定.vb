''' <summary>
''' Provides one shared MDI child form for gear settings and packs its radio-button choices into a
''' numeric array. Instance reuses the form until it is disposed, then takes the default form again,
''' attaches it to MDIParent1, puts a version number in the title and shows it. Two buttons bring
''' the home form or the manual forward. 歯車設定 reads each radio group in turn and places the chosen
''' integer codes at fixed slots of a Double array.
''' </summary>
Public Class 設定歯車設定
    Private Shared _instance As 設定歯車設定

    Public Sub New()
        'デザイナでフォームを作成する場合、この呼び出しは 
        '省略できません
        InitializeComponent()
    End Sub

    Public Shared ReadOnly Property Instance() As 設定歯車設定
        Get

            ' A closed form is disposed, so the form must be fetched and set up again rather than
            ' reused.
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.設定歯車設定
                _instance.MdiParent = MDIParent1
                ' The Single is turned into text when joined, so the title reads "設定歯車設定 22".
                Dim Version As Single = 22.0
                _instance.Text = "設定歯車設定 " & Version
                _instance.Show()
            End If

            Return _instance
        End Get
    End Property
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        ホーム.Instance.Show()
        ホーム.Instance.BringToFront()
    End Sub

    ''' <summary>
    ''' Selecting TabPage1 opens the manual at its first tab, even if it was left on another tab.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        設定取説.Instance.Show()
        設定取説.Instance.BringToFront()
        設定取説.Instance.TabControl1.SelectedTab = 設定取説.Instance.TabPage1
    End Sub

    Function 歯車設定() As Double()
        Dim 歯車形状 As Integer
        ' Select Case True takes the first checked button in the order listed; if no button in the
        ' group is checked, the code stays 0.
        Select Case True
            Case RadioButton94.Checked = True
                歯車形状 = 1
            Case RadioButton93.Checked = True
                歯車形状 = 2
            Case RadioButton92.Checked = True
                歯車形状 = 3
            Case RadioButton91.Checked = True
                歯車形状 = 4
            Case RadioButton90.Checked = True
                歯車形状 = 5
            Case RadioButton89.Checked = True
                歯車形状 = 6
            Case RadioButton105.Checked = True
                歯車形状 = 7
            Case RadioButton104.Checked = True
                歯車形状 = 8
        End Select
        Dim ねじれ As Integer
        Select Case True
            Case RadioButton56.Checked = True
                ねじれ = 1
            Case RadioButton55.Checked = True
                ねじれ = 2
        End Select
        Dim 歯面の左右, 歯面の左右２ As Integer
        Select Case True
            ' This group gives a sign, 1 or -1, rather than a 1-based index.
            Case RadioButton36.Checked = True
                歯面の左右２ = 1
            Case RadioButton35.Checked = True
                歯面の左右２ = -1
        End Select
        Dim 歯面２_歯形, 歯面２_ねじれ As Integer
        Select Case True
            Case RadioButton52.Checked = True
                歯面２_ねじれ = 1
            Case RadioButton51.Checked = True
                歯面２_ねじれ = 2
            Case RadioButton45.Checked = True
                歯面２_ねじれ = 3
        End Select
        Dim 歯面２, 歯面 As Integer
        Select Case True
            Case RadioButton43.Checked = True
                歯面 = 1
            Case RadioButton42.Checked = True
                歯面 = 2
            Case RadioButton41.Checked = True
                歯面 = 3
            Case RadioButton39.Checked = True
                歯面 = 4
            Case RadioButton38.Checked = True
                歯面 = 5
            Case RadioButton37.Checked = True
                歯面 = 6
        End Select
        Dim 歯面２_歯面 As Integer
        ' Value(60) holds 61 slots, indices 0 to 60, and unfilled slots stay 0. With RadioButton93
        ' and RadioButton55 checked, Value(1) = 2 and Value(11) = 2.
        Dim Value(60) As Double
        Value(1) = 歯車形状
        Value(11) = ねじれ
        Value(12) = 歯面の左右２
        Value(13) = 歯面２_ねじれ
        Value(14) = 歯面
        Value(21) = 歯面の左右
        Value(22) = 歯面２_歯形
        Value(23) = 歯面２
        Value(24) = 歯面２_歯面
        Return Value
    End Function


End Class
