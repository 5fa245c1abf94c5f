Partial Class HomeManualForm
    Inherits System.Windows.Forms.Form

End Class
