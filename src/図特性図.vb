' Stand-in until issue 5: only the declarations its callers need; issue 5 writes this form.
Public Class 図特性図
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label

    Public Shared ReadOnly Property Instance() As 図特性図
        Get
            Throw New NotImplementedException("図特性図.Instance: filled by issue 5")
        End Get
    End Property

    Public Sub 座標コントロール()
        Throw New NotImplementedException("図特性図.座標コントロール: filled by issue 5")
    End Sub

    Public Sub 線画(ByVal XSEN() As Double)
        Throw New NotImplementedException("図特性図.線画: filled by issue 5")
    End Sub

    Public Sub 円(ByVal XEN() As Double)
        Throw New NotImplementedException("図特性図.円: filled by issue 5")
    End Sub

    Public Sub 文字(ByVal XMOJI() As Object)
        Throw New NotImplementedException("図特性図.文字: filled by issue 5")
    End Sub

End Class
