''' <summary>
''' Holds a single private string recording the selected name as its state.
''' </summary>
Public Class SeriesEntryForm
    Private selectedName As String
End Class
