''' <summary>
''' Holds shared values for river, section, page, row range, file path, version, timeout and ratio,
''' readable and writable from anywhere in the project without an instance.
''' </summary>
Module Settings
    Public Property RiverId As Integer
    Public Property RiverName As String
    Public Property SectionName As String
    Public Property SectionId As Integer
    Public Property PageNumber As Integer
    Public Property StartRow As Integer
    Public Property EndRow As Integer
    Public Property RowCount As Integer
    Public Property FilePath As String
    Public Property Version As Integer
    Public Property Timeout As Integer
    Public Property Ratio As Double
End Module
