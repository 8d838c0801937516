''' <summary>
''' Holds working state over SurfaceVertexData: per-vertex next and previous index arrays, removed
''' and convex flags, a remaining count, an index stack, index-map and order arrays, triangle and
''' iteration counters, a centre, an area and public bounds.
''' </summary>
Friend NotInheritable Class PolygonTriangulator

#Region "Fields"

    Private ReadOnly _vertices As SurfaceVertexData

    Private ReadOnly _tolerance As Double

    Private ReadOnly _epsilon As Double

    Private _next() As Integer

    Private _previous() As Integer

    Private _isRemoved() As Boolean

    Private _isConvex() As Boolean

    Private _remaining As Integer

    Private ReadOnly _scale As Double

    Private ReadOnly _stack As Stack(Of Integer)

    Private _indexMap() As Integer

    Private _order() As Integer

    Private _triangleCount As Integer

    Private _iterations As Integer

    Private _centerX As Double

    Private _centerY As Double

    Private _area As Double

    Public MinX As Double

    Public MinY As Double

    Public MaxX As Double

    Public MaxY As Double

#End Region '"Fields"

#Region "Properties"

    Public ReadOnly Property VertexCount As Integer

#End Region '"Properties"

End Class
