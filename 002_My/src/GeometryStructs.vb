''' <summary>
''' Plain geometry structures. Being structures, assigning one copies its fields; the arrays inside
''' stay shared and are Nothing until assigned.
''' </summary>
Public Module GeometryStructs

    Public Structure Point3
        Public X As Double
        Public Y As Double
        Public Z As Double
    End Structure

    Public Structure SizeInfo
        Public Width As Double
        Public Height As Double
    End Structure

    ''' <summary>
    ''' One face given by its corner points in order.
    ''' </summary>
    Public Structure PolyFace
        Public Points() As Point3
    End Structure

    ''' <summary>
    ''' A triangulated mesh: every three entries of Triangles index one triangle in Points.
    ''' </summary>
    Public Structure TinMesh
        Public Points() As Point3
        Public Triangles() As Integer
    End Structure

    Public Structure BlockInfo
        Public Name As String
        Public StartIndex As Integer
        Public Count As Integer
    End Structure

    Public Structure RasterInfo
        Public Columns As Integer
        Public Rows As Integer
        Public CellSize As Double
    End Structure

    Public Structure VectorArrays
        Public XValues() As Double
        Public YValues() As Double
    End Structure

End Module
