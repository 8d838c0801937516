''' <summary>
''' Declares the ChartReportForm class, whose body holds no members or logic.
''' </summary>
Public Class ChartReportForm

End Class
