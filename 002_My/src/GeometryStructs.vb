''' <summary>
''' Groups value-type records for points, sizes, faces, meshes, blocks, rasters and vectors, each
''' declaring one field. As structures they copy on assignment, but array fields such as Points
''' still share one array.
''' </summary>
Public Module GeometryStructs

    Public Structure Point3
        Public X As Double
    End Structure

    Public Structure SizeInfo
        Public Width As Double
    End Structure

    Public Structure PolyFace
        Public Points() As Point3
    End Structure

    Public Structure TinMesh
        Public Points() As Point3
    End Structure

    Public Structure BlockInfo
        Public Name As String
    End Structure

    Public Structure RasterInfo
        Public Columns As Integer
    End Structure

    Public Structure VectorArrays
        Public XValues() As Double
    End Structure

End Module
