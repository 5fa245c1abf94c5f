''' <summary>
''' Splash window of the program. It is the main form on a run where System\System Data.txt does
''' not yet exist: it brings up the licence agreement, and closes when MDIParent1 closes, so that
''' closing the main window ends the program.
''' </summary>
Public Class frmSplash
    'インスタンスを表すプロパティを用意 
    Private Shared _instance As frmSplash
    '参照用のプロパティ 
    Public Shared ReadOnly Property Instance() As frmSplash
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.frmSplash
            End If
            Return _instance
        End Get
    End Property

    Private Sub frmSplash_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'メインウィンドウが閉じたらスプラッシュも閉じる（プログラム終了）
        AddHandler MDIParent1.FormClosed, Sub() Me.Close()
        '契約書を表示する
        契約書.Instance.Show()
    End Sub
End Class
