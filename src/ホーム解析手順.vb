' Stand-in until issue 3: only the declarations its callers need; issue 3 writes this form.
Public Class ホーム解析手順
    Inherits System.Windows.Forms.Form

    Public Shared ReadOnly Property Instance() As ホーム解析手順
        Get
            Throw New NotImplementedException("ホーム解析手順.Instance: filled by issue 3")
        End Get
    End Property

End Class
