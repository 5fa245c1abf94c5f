' Stand-in until issue 7: the signatures its callers use; issue 7 writes the bodies.
Public Class 解析動画Ｂ
    Inherits System.Windows.Forms.Form

    Public Sub 歯面１動画データＢ()
        Throw New NotImplementedException("解析動画Ｂ.歯面１動画データＢ: filled by issue 7")
    End Sub

    Public Sub 個別線画Ｂ(ByVal XSEN() As Double)
        Throw New NotImplementedException("解析動画Ｂ.個別線画Ｂ: filled by issue 7")
    End Sub

End Class
