''' <summary>
''' One report line: name, value, level, error flag and details text.
''' </summary>
Public NotInheritable Class ReportEntry
    Public Name As String
    Public Value As String
    Public Level As Integer
    Public IsError As Boolean
    Public Details As String
End Class
