''' <summary>
''' Holds writable module-wide export strings: folder, file name, extension, delimiter, decimal
''' separator, header and footer.
''' </summary>
Friend Module ExportSettings3
    Public OutputFolder As String
    Public FileName As String
    Public Extension As String
    Public Delimiter As String
    Public DecimalSeparator As String
    Public Header As String
    Public Footer As String
End Module
