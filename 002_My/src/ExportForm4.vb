''' <summary>
''' A form that exposes an export path and count while keeping private export state.
''' </summary>
Public Class ExportForm4
    Inherits Form

    Public ExportPath As String
    Public ExportCount As Integer
    Private Map As MapController2
    Private InputPath As String
    Private IsBusy As Boolean
    Private IsCancelled As Boolean
    Private LayerName As String
End Class
