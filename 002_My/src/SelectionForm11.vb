''' <summary>
''' Exposes one public String field that callers can read or overwrite directly.
''' </summary>
Public Class SelectionForm11

    Public SelectedValue As String

End Class
