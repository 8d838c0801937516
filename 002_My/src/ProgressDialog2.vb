' Holds a layer record list, status text, and public cancel and result fields.
Partial Public Class ProgressDialog2
    Private ReadOnly Layers As List(Of LayerRecord)
    Private StatusText As String
    Public CancelRequested As Boolean
    Public ResultText As String
End Class
