' Adds one public, settable string field to this partial class; no code here reads it.
Partial Public Class ChartDataForm2
    Public SourceName As String
End Class
