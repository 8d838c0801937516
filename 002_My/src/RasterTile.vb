''' <summary>
''' Holds one grid tile's fixed arrays: a Byte state per cell, indices, X and Y coordinates, left,
''' right, top and bottom links, neighbours, heights and slopes, along with a style, column and row
''' counts and a cell size that are set once.
''' </summary>
Friend NotInheritable Class RasterTile

#Region "Constants"

    ''' <summary>
    ''' The four states are Bytes 0 to 3, the element type of _cellStates.
    ''' </summary>
    Private Const CellUnknown As Byte = 0

    Private Const CellValid As Byte = 1

    Private Const CellBorder As Byte = 2

    Private Const CellVoid As Byte = 3

#End Region '"Constants"

#Region "Fields"

    Public ReadOnly _style As SlopeStyle

    Public ReadOnly _columns As Integer

    Public ReadOnly _rows As Integer

    Public ReadOnly _cellSize As Single

    Private ReadOnly _cellStates() As Byte

    Private ReadOnly _indices() As Integer

    Private ReadOnly _xs() As Double

    Private ReadOnly _ys() As Double

    Private ReadOnly _left() As Integer

    Private ReadOnly _right() As Integer

    Private ReadOnly _top() As Integer

    Private ReadOnly _bottom() As Integer

    Private ReadOnly _neighbors() As Integer

    Private ReadOnly _heights() As Single

    Private ReadOnly _slopes() As Single

#End Region '"Fields"

#Region "Properties"

    Public ReadOnly Property TileWidth As Integer

    Public ReadOnly Property TileHeight As Integer

#End Region '"Properties"

End Class
