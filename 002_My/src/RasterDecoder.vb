' Holds the state for reading raster samples from a RasterFile band. It keeps decoded Single
' buffers; raw, mask and compressed byte arrays; the tile layout as tile size and the number of
' tiles across and down; and per-row start, end and count arrays. Format settings sit beside
' these: bits per sample, sample format, predictor, compression, byte order, scale, offset and the
' no-data value. The bounds, size and sample array are exposed read-only.
Imports System.Drawing

Friend NotInheritable Class RasterDecoder

#Region "Fields"

    ''' <summary>
    ''' Friend Shared, so these two fill flags are one setting for every decoder in the assembly,
    ''' not a per-instance choice.
    ''' </summary>
    Friend Shared _useZeroFill As Boolean

    Friend Shared _useNullFill As Boolean

    Private _isLoaded As Boolean
    Private _hasData As Boolean
    Private _buffer As Single()
    Private _rawBytes As Byte()
    Private _maskBytes As Byte()
    Private _rowBuffer As Single()
    Private _compressed As Byte()
    Private _tiles As Byte()()
    Private _tileWidth As Integer
    Private _tileHeight As Integer
    Private _tilesAcross As Integer
    Private _tilesDown As Integer

    Private _lineBuffer As Single()

    Private _rowStarts As Integer()
    Private _rowEnds As Integer()
    Private _counts As Integer()

    Private _scratch As Single()

#End Region '"Fields"

#Region "Properties"

    Public ReadOnly Property Samples As Single()

    Public ReadOnly Property IsReady As Boolean

    Public ReadOnly Property Width As Integer

    Public ReadOnly Property Height As Integer

    Public ReadOnly Property MinX As Double

    Public ReadOnly Property MinY As Double

    Public ReadOnly Property MaxX As Double

    Public ReadOnly Property MaxY As Double

    Public ReadOnly Property TileOffsets As Integer()

    Public ReadOnly Property Gamma As Double

#End Region '"Properties"

    Private Const MaxTileSize As Integer = 65536

    Private Const DefaultLimit As Double = 500.0

    Public Const DefaultRadius As Double = 4.0

#Region "Arrays"

    Private _isTiled As Boolean
    Private _isCompressed As Boolean

    Private _isSmoothed As Boolean

    Private _scale As Double

    Private _offset As Double

    Private _noData As Double

    Private _bitsPerSample As Integer

    Private _sampleFormat As Integer

    Private _predictor As Integer

    Private _compression As Integer

    Private _isBigEndian As Boolean

    Private _raster As RasterFile

    Private _bandIndex As Integer

    Private _rowIndex As Integer

    Private _fileName As String

    ''' <summary>
    ''' Each name carries (), so all three are Integer arrays under the one As Integer.
    ''' </summary>
    Private _offsetsX(), _offsetsY(), _steps() As Integer


#End Region '"Arrays"

End Class
