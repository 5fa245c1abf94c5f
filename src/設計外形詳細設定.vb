' Stand-in until issue 3: only the declarations its callers need; issue 3 writes this form.
Public Class 設計外形詳細設定
    Inherits System.Windows.Forms.Form

    Public Shared ReadOnly Property Instance() As 設計外形詳細設定
        Get
            Throw New NotImplementedException("設計外形詳細設定.Instance: filled by issue 3")
        End Get
    End Property

End Class
