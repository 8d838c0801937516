' Collects the shared missing-data marker, sizing limits, and small data classes for a grid and
' its extent.
Imports System.ComponentModel
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Button.PushButton
Imports stt = System.Windows.Forms.Application
Imports sy = System.Math

Public Module ModelConstants
    ''' <summary>
    ''' Both markers are -9999. That value is exact in Single, so a Single marker widened to Double
    ''' still equals NoDataValue.
    ''' </summary>
    Public Const MissingValue As Single = -9999 ' aka NoData
    Private Const NoDataValue As Double = -9999

    ''' <summary>
    ''' These constants are Private, so only code inside this module can use them.
    ''' </summary>
    Private Const BlockSize As Integer = 256
    Private Const ChunkSize As Integer = 65536
    Private Const TileSize As Integer = 513
    Private Const MinTileSize As Integer = 64
    Private Const BatchSize As Integer = 25000
    Private Const BufferLength As Integer = 2048
    Private Const MaxPointCount As Integer = 1000000
    Private Const LargeMemoryLimit As Long = 32000000
    Private Const SmallMemoryLimit As Long = 16000000
    Private Const ScaleFactor As Double = 128
    Private Const ColorLevels As Integer = 256

    Friend Class GridInfo

        Public ReadOnly _rows As Integer
        Public ReadOnly _columns As Integer
        ''' <summary>
        ''' ReadOnly fixes only the outer reference. The rows of this jagged array can still be
        ''' replaced or edited, and ReadOnly fields can be assigned only in a constructor.
        ''' </summary>
        Public ReadOnly _values As Single()()
        Public _minX As Double
        Public _maxX As Double
        Public _minY As Double
        Public _maxY As Double
        Public _byteCount As Long

        Public ReadOnly Property RowCount As Integer

        Public ReadOnly Property ColumnCount As Integer

    End Class

    Public Class BoundingBox
        Public _xMin As Double
        Public _yMin As Double
        Public _cellSize As Double
        Public _width As Integer
        Public _height As Integer

    End Class

End Module
