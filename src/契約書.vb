''' <summary>
''' Licence agreement shown before the key dialog on a first run. 同意する goes on to キー;
''' 同意しない ends the program.
''' </summary>
Public Class 契約書
    'インスタンスを表すプロパティを用意 
    Private Shared _instance As 契約書
    '参照用のプロパティ 
    Public Shared ReadOnly Property Instance() As 契約書
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.契約書
            End If
            Return _instance
        End Get
    End Property

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '同意するボタン
        キー.Instance.Show()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '同意しないボタン
        Application.Exit()
    End Sub
End Class
