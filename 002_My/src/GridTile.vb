''' <summary>
''' Describes one grid tile. Fixed position, scale, band count, coordinates and projection sit
''' beside settable naming, ID-range and rule fields, plus private bit sets and offset tables for
''' each cell.
''' </summary>
Friend NotInheritable Class GridTile

    Public ReadOnly BoundaryEdit As String

    Public ReadOnly GridData As String

    Public ReadOnly Scale As Double

    Public ReadOnly Column As Integer

    Public ReadOnly Row As Integer

    Public ReadOnly BandCount As Integer

    Public ReadOnly Coordinates As Double()

    Public ReadOnly Projection As String

    Public RulesTop As String

    Public FileName As String

    Public FirstPixelgridID As Long

    Public LastPixelgridID As Long

    Public Rule As FloatBuffer

    ''' <summary>
    ''' Only the mask is fixed after construction; the filled and visited sets can be replaced.
    ''' </summary>
    Private ReadOnly _mask As BitArray64
    Private _filled As BitArray64
    Private _visited As BitArray64
    Private _minX As Double
    Private _minY As Double
    Private _cellSize As Double
    Private _width As Integer
    Private _height As Integer
    Private _rowOffsets As Integer()
    Private _columnOffsets As Integer()

End Class
