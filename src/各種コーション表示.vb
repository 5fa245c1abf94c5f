''' <summary>
''' Caution and wait notice. Callers set Label1 to the message and may hide Button1 while a
''' calculation runs; Button1 closes the notice.
''' </summary>
Public Class 各種コーション表示
    'インスタンスを表すプロパティを用意 
    Private Shared _instance As 各種コーション表示
    '参照用のプロパティ 
    Public Shared ReadOnly Property Instance() As 各種コーション表示
        Get
            If _instance Is Nothing OrElse _instance.IsDisposed Then
                _instance = My.Forms.各種コーション表示
            End If
            Return _instance
        End Get
    End Property

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '閉じるボタン
        Me.Close()
    End Sub
End Class
