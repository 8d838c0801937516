''' <summary>
''' Marks the objects a mesh style dialog can take its data from: MeshProject, MapController,
''' MapController2 and MapLayer2.
''' </summary>
Public Interface IDataSource
End Interface
