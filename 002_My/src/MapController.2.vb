''' <summary>
''' Layer handling on the map this controller is tied to: layers are found by their name.
''' </summary>
Partial Public Class MapController

    Public Sub New(map As AxMapWinGIS.AxMap)
        _map = map
    End Sub

    ''' <summary>
    ''' The display defaults of layers that screens add (AppState's shared fields).
    ''' </summary>
    Public ReadOnly Property AppState As AppState

    Public Function GISLayerExists(layerName As String) As Boolean
        Return GetLayerHandle(layerName) <> -1
    End Function

    ''' <summary>
    ''' The handle of the first layer with this name, or -1 when there is none.
    ''' </summary>
    Public Function GetLayerHandle(layerName As String) As Integer
        For i = 0 To _map.NumLayers - 1
            Dim handle As Integer = _map.get_LayerHandle(i)
            If _map.get_LayerName(handle) = layerName Then Return handle
        Next
        Return -1
    End Function

    Public Function GetShapefile(layerHandle As Integer) As MapWinGIS.Shapefile
        Return _map.get_Shapefile(layerHandle)
    End Function

    ''' <summary>
    ''' Adds a new, empty in-memory shapefile of this type to the map under this name.
    ''' </summary>
    Public Function AddShapefileToMap(shapeType As eShapefileType, layerName As String) As MapWinGIS.Shapefile
        Dim sf As New MapWinGIS.Shapefile
        sf.CreateNew("", shapeType)
        Dim handle As Integer = _map.AddLayer(sf, True)
        _map.set_LayerName(handle, layerName)
        Return sf
    End Function

    Public Sub SetLayerPositionAtTop(layerName As String)
        _map.MoveLayerTop(_map.get_LayerPosition(GetLayerHandle(layerName)))
    End Sub

    Public Sub RefreshView()
        _map.Redraw()
    End Sub

End Class
