' Stand-in until issue 8: the signature its callers use; issue 8 writes the body.
Public Class 解析接触面等
    Inherits System.Windows.Forms.Form

    Public Sub 接触面等コントロール()
        Throw New NotImplementedException("解析接触面等.接触面等コントロール: filled by issue 8")
    End Sub

End Class
