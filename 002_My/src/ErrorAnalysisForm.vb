Partial Public Class ErrorAnalysisForm
    ''' <summary>
    ''' As a Double field, it starts at zero unless a value is assigned.
    ''' </summary>
    Private tol As Double

End Class
