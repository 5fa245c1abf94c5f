' Stand-in until issue 7: the signatures its callers use; issue 7 writes the bodies.
Partial Public Class 解析立体

    Public Sub 歯面１立体制作コントロール()
        Throw New NotImplementedException("解析立体.歯面１立体制作コントロール: filled by issue 7")
    End Sub

    Public Sub 歯面１立体コントロール()
        Throw New NotImplementedException("解析立体.歯面１立体コントロール: filled by issue 7")
    End Sub

End Class
