' Stand-in until issue 7: the signature its callers use; issue 7 writes the body.
Public Class 解析立体Ｂ
    Inherits System.Windows.Forms.Form

    Public Sub 個別線画Ｂ(ByVal XSEN() As Double)
        Throw New NotImplementedException("解析立体Ｂ.個別線画Ｂ: filled by issue 7")
    End Sub

End Class
