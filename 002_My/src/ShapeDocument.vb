' Holds a shape document's geometry in parallel X, Y and Z arrays. Alongside them it keeps part
' start offsets, hole flags, X, Y and elevation bounds, a bounding box, a point count, per-record
' offsets and lengths, and file constants. PointCount is read from the X array alone, and ade
' chooses the top or bottom elevation. The nested ShapeHeader carries the origin, cell size, shape
' type, record count and per-part arrays. ByteReader and RecordReader each pair a stream with a
' byte buffer and a position.
Public Partial Class ShapeDocument

#Region "Fields"

    ''' <summary>
    ''' Public and writable, so outside code can swap these arrays; PointCount follows whatever _xs
    ''' then holds.
    ''' </summary>
    Public _xs() As Double

    Public _ys() As Double

    Public _zs() As Double

    Public _partStarts() As Integer

    Public _maxX As Double

    Public _maxY As Double

    Public _minZ As Double

    Public _maxZ As Double

    Private _isHole() As Boolean

    Private _area As Double

    Private _header As ShapeHeader

    Private ReadOnly _syncRoot As Object

    Private _isOpen As Boolean

    Private _bufferX() As Double

    Private _bufferY() As Double

    Private _bufferZ() As Double

    Private _bufferM() As Double

    Private _boxMinX As Double

    Private _boxMinY As Double

    Private _boxMaxX As Double

    Private _boxMaxY As Double

    Private _pointCount As Integer

    Private _offset As Double

    Private _recordOffsets() As Integer

    Private _recordLengths() As Integer

#End Region '"Fields"

#Region "Constants"

    Private Const Divisor As Double = 2.0

    Private Const MaxFileSize As Long = 16000000L

    Private Const PageSize As Long = 4096L

    Private Const FileTag As String = "STETIN"

    Private Const Version As Integer = 1

    Private Const FormatVersion As Byte = 1

    ''' <summary>
    ''' The default tolerance, 0.001, is ten times MinTolerance, 0.0001.
    ''' </summary>
    Public Const DefaultTolerance As Double = 0.001

    Public Const MinTolerance As Double = 0.0001

    Private Const MaxCoordinate As Double = 4.0E+18

    Private Const ChecksumSeed As ULong = 1UL

    ''' <summary>
    ''' The point count of a document that holds no points; PointCount is compared with it.
    ''' </summary>
    Public Const EmptyPointCount As Integer = 0

#End Region '"Constants"

#Region "Properties"

    Public Property FileName As String

    Public Property Name As String

    Public Property Tolerance As Double

    Public Property Scale As Double

    Public ReadOnly Property RecordTotal As Integer

    Public ReadOnly Property Length As Double

    Public ReadOnly Property IsOpenState As Boolean

    Friend ReadOnly Property IsValid As Boolean

    ''' <summary>
    ''' The number of points held: the length of _xs, 0 while it is Nothing.
    ''' </summary>
    Public ReadOnly Property PointCount As Integer
        Get
            ' Nothing and an empty array both give 0, so a comparison with EmptyPointCount cannot
            ' tell an unloaded document from an empty one; _ys and _zs are not checked.
            Return If(_xs Is Nothing, 0, _xs.Length)
        End Get
    End Property

    Public Property adip As ShapeDocument

    Public Property adiu As ShapeDocument

    ''' <summary>
    ''' The top of the document's elevations (_maxZ) when surface is True, else the bottom (_minZ).
    ''' </summary>
    Public Function ade(surface As Boolean) As Double
        ' For example, with _minZ 12.5 and _maxZ 40.0, ade(True) returns 40.0 and ade(False)
        ' returns 12.5.
        Return If(surface, _maxZ, _minZ)
    End Function

#End Region '"Properties"

#Region "Nested Types"

    Private NotInheritable Class ByteReader
        Private ReadOnly _stream As System.IO.Stream
        Private ReadOnly _buffer() As Byte
        Private _position As Integer
        Private _length As Integer
    End Class

    ''' <summary>
    ''' Every field is ReadOnly, so a header is fixed once it is constructed.
    ''' </summary>
    Friend NotInheritable Class ShapeHeader
        Public ReadOnly _originX As Double
        Public ReadOnly _originY As Double
        Public ReadOnly _cellSize As Double
        Public ReadOnly _shapeType As Integer
        Public ReadOnly _recordCount As Integer
        Public ReadOnly _partStarts() As Integer
        Public ReadOnly _partTypes() As Integer
        Public ReadOnly _pointCounts() As Integer
    End Class

    Private NotInheritable Partial Class RecordReader
        Implements IDisposable

        Private ReadOnly _stream As System.IO.Stream
        Private ReadOnly _buffer() As Byte
        Private _position As Integer

        ''' <summary>
        ''' The reader owns _stream: disposing the reader disposes the stream, so nothing may use
        ''' that stream afterwards.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            _stream.Dispose()
        End Sub
    End Class

#End Region '"Nested Types"

End Class
