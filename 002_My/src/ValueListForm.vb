' Three public string lists, each Nothing until assigned, hold header names, row values and
' selected items.
Imports OSGeo.OGR

Public Class ValueListForm

    Public HeaderNames As List(Of String)
    Public RowValues As List(Of String)
    Public SelectedItems As List(Of String)

End Class
