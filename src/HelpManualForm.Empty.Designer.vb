Partial Class HelpManualForm
    Inherits System.Windows.Forms.Form

End Class
