''' <summary>
''' Pairs fixed SurfaceVertexData with per-feature id, deleted-flag and part-start lists and an
''' Integer-to-Integer id map; ReadOnly fixes the instances, not their contents.
''' </summary>
Friend NotInheritable Class VertexGraph

#Region "Fields"

    Public ReadOnly _vertices As SurfaceVertexData

    Public ReadOnly _featureIds As List(Of Integer)

    Public ReadOnly _isDeleted As List(Of Boolean)

    Public ReadOnly _partStarts As List(Of Integer)

    Public ReadOnly _idMap As Dictionary(Of Integer, Integer)

#End Region '"Fields"

#Region "Properties"

    Public ReadOnly Property FeatureCount As Integer

#End Region '"Properties"

End Class
