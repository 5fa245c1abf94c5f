Partial Class 設計各種
    Inherits System.Windows.Forms.Form

End Class
