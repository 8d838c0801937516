''' <summary>
''' Exposes one public string field, SelectedLayerName, that other code can set or read.
''' </summary>
Public Class SelectLayerForm
    Public SelectedLayerName As String
End Class
