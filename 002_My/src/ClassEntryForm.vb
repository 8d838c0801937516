''' <summary>
''' Keeps a private array of string values and one selected name string.
''' </summary>
Public Class ClassEntryForm
    Private classValues() As String
    Private selectedName As String
End Class
