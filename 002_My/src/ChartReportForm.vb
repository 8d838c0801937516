''' <summary>
''' Declares the ChartReportForm class, whose body holds no members.
''' </summary>
Public Class ChartReportForm

End Class
