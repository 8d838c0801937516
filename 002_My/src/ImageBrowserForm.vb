''' <summary>
''' Exposes a selected path and index publicly and keeps a MapWinGIS image privately.
''' </summary>
Public Class ImageBrowserForm
    Public SelectedPath As String
    Public SelectedIndex As Integer
    Dim loadedImage As MapWinGIS.Image
End Class
