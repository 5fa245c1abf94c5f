' Stand-in until issue 6: the signature its callers use; issue 6 writes the body.
Partial Public Class ToothFlankAnalysisForm

    Sub 歯面１()
        Throw New NotImplementedException("ToothFlankAnalysisForm.歯面１: filled by issue 6")
    End Sub

End Class
