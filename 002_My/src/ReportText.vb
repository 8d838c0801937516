''' <summary>
''' Holds read-only header and footer text for the module.
''' </summary>
Friend Module ReportText
    Public ReadOnly Header As String
    Public ReadOnly Footer As String
End Module
