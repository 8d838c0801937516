' Public fields, Nothing or zero until set, hold a file path, column indexes and names, row data
' and counts.
Imports MapWinGIS

Public Class LoadProgressForm

    Public ColumnIndexes() As Integer
    Public ColumnNames() As String
    Public FilePath As String
    Public RecordCount As Integer
    Public LineItems() As String
    Public Records()() As String
    Public RowIndexes() As Integer
    Public ProcessedCount As Integer

    Dim StatusText As String

End Class
