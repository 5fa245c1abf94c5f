''' <summary>
''' ホーム詳細設定Ⅲ: the detail settings that ホーム Button40 opens for data output (TabPage1), data
''' input (TabPage2), animation (TabPage3), DXF conversion (TabPage4) and 3D (TabPage5). The
''' analyses read its buttons and boxes through Instance and through the default instance, which
''' are one form.
''' </summary>
Public Class DetailSettingsForm
    Private Shared _instance As DetailSettingsForm

    Public Sub New()
        'デザイナでフォームを作成する場合、この呼び出しは 
        '省略できません
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Creates the form, attaches it to MDIParent1 and shows it only when none exists or the last
    ''' one was disposed; later reads return the same window without showing it again.
    ''' </summary>
    Public Shared ReadOnly Property Instance() As DetailSettingsForm
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.DetailSettingsForm
                _instance.MdiParent = My.Forms.MDIParent1
                Dim Version As Single = 9
                _instance.Text = "ホーム詳細設定Ⅲ " & Version
                _instance.Show()
            End If
            Return _instance
        End Get
    End Property

End Class
