' Holds a confirmation flag, a pipe name, and a layer with its name.
Imports MapWinGIS

Public Class PipeSettingsForm

    Public _isConfirmed As Boolean
    Public _pipeName As String
    Private _layerName As String
    Private _layer As MapLayer2

End Class
