''' <summary>
''' Marks the layers a MeshMonitor keeps for its map: MapLayer, MapLayer2, MapController and
''' MapController2.
''' </summary>
Public Interface IMapLayer
End Interface
