Public Class HomeDetailSettingsForm
    Private Shared _instance As HomeDetailSettingsForm

    Public Sub New()
        'デザイナでフォームを作成する場合、この呼び出しは 
        '省略できません
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Takes the default instance (My.Forms), so code that reads HomeDetailSettingsForm.CheckBox1
    ''' and code that reads Instance see the same window; attaches it to MDIParent1 and shows it
    ''' only when none exists or the last one was disposed.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As HomeDetailSettingsForm
        Get

            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.HomeDetailSettingsForm
                _instance.MdiParent = My.Forms.MDIParent1
                _instance.Text = "ホーム詳細設定Ⅰ"
                _instance.Show()
            End If

            Return _instance
        End Get
    End Property

End Class
