''' <summary>
''' Exposes one public string field, DisplayText, that callers can set or read.
''' </summary>
Public Class ResultsForm3
    Public DisplayText As String
End Class
