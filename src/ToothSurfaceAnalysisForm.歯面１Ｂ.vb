' Stand-in until issue 6: the signature its callers use; issue 6 writes the body.
Partial Public Class ToothSurfaceAnalysisForm

    Sub 歯面１Ｂ()
        Throw New NotImplementedException("ToothSurfaceAnalysisForm.歯面１Ｂ: filled by issue 6")
    End Sub

End Class
