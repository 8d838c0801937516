' Defines shared terrain constants and a family of raster readers, plus field-only containers for
' grids, contours, meshes, solver and flood-fill state, graph geometry and records. RasterSource
' is the abstract reader. WrappedSource, GdalRasterSource and ThresholdSource each implement
' ReadCell by putting one value in buffer(0) and returning whether the cell holds data.
' WrappedSource reads an in-memory RasterFile, and GdalRasterSource reads one pixel at a time from
' a GDAL band. ThresholdSource wraps another source and hides cells whose centres fail a point
' test, working out that test once per tile and caching it.
Imports System.Threading

Partial Public Module TerrainConstants

    Public Const DefaultRadius As Double = 10
    Public Const MaxPoints As Integer = 3000000
    Private Const DefaultView As Double = 60
    Private Const MinView As Double = 12
    Private Const MaxView As Double = 130
    Private Const DefaultRange As Double = 24
    Private Const MinRange As Double = 16
    Private Const MaxRange As Double = 250
    Public Const BlockSize As Integer = 1024
    ''' <summary>
    ''' 33554432 is 32 × 1024 × 1024 bytes; MaxBytesLarge below is four times that.
    ''' </summary>
    Public Const MaxBytesSmall As Long = 33554432
    Public Const MaxBytesLarge As Long = 134217728
    Public Const ChannelCount As Integer = 2
    Public Const AspectRatio As Double = 5.333333333333333
    Public Const MinLevel As Double = 13
    ''' <summary>
    ''' Integer.MinValue has no positive counterpart in Integer, so negating it or passing it to
    ''' Math.Abs overflows; compare against it rather than doing arithmetic on it.
    ''' </summary>
    Friend Const NoValue As Integer = Integer.MinValue

    Partial Public MustInherit Class RasterSource
        Implements IDisposable

        ''' <summary>
        ''' Row and column offsets added to the requested cell before WrappedSource and
        ''' GdalRasterSource index their rasters, so cell (0, 0) maps to pixel (_startRow,
        ''' _startColumn).
        ''' </summary>
        Public _startRow As Integer
        Public _startColumn As Integer
        Public _cellWidth As Double
        Public _cellHeight As Double
        ''' <summary>
        ''' ThresholdSource puts cell centres at origin + (index + 0.5) × cell size, so the origin
        ''' is the outer corner of cell (0, 0) in the coordinates _isInside expects.
        ''' </summary>
        Public _originX As Double
        Public _originY As Double

        ''' <summary>
        ''' Returns True only when buffer(0) holds a usable value for the cell; callers pass a
        ''' buffer of at least one element.
        ''' </summary>
        Public MustOverride Function ReadCell(row As Integer, column As Integer, buffer As Single()) As Boolean

        ''' <summary>
        ''' The base holds only its origin and cell size; GdalRasterSource releases its GDAL objects.
        ''' </summary>
        Public Overridable Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

    Partial Public NotInheritable Class ThresholdSource
        Inherits RasterSource

        Private ReadOnly _source As RasterSource
        Private ReadOnly _tileSize As Integer
        Private ReadOnly _isInside As Func(Of Double, Double, Boolean)
        ''' <summary>
        ''' Keyed by tile row shifted left 16 bits Or tile column; each value holds _tileSize ×
        ''' _tileSize inside flags in row-major order.
        ''' </summary>
        Private ReadOnly _maskTiles As Dictionary(Of Integer, Boolean())

        ''' <summary>
        ''' Reads the cell from the wrapped source where its centre is inside; False elsewhere. The
        ''' inside test is worked out once for each tile of _tileSize by _tileSize cells.
        ''' </summary>
        Public Overrides Function ReadCell(row As Integer, column As Integer, buffer As Single()) As Boolean
            ' Example with _tileSize 64, row 130 and column 70: tile row 2, tile column 1, so the
            ' key is (2 << 16) Or 1 = 131073.
            Dim key = ((row \ _tileSize) << 16) Or (column \ _tileSize)
            Dim mask As Boolean() = Nothing
            If Not _maskTiles.TryGetValue(key, mask) Then
                mask = New Boolean(_tileSize * _tileSize - 1) {}
                ' First row and column of the tile; for row 130 with tile size 64, top = 130 - 2 =
                ' 128.
                Dim top = row - row Mod _tileSize, left = column - column Mod _tileSize
                For i = 0 To mask.Length - 1
                    ' i Mod _tileSize is the column offset and i \ _tileSize the row offset; with
                    ' left 64, i = 0 tests x = _originX + 64.5 × _cellWidth, the centre of column
                    ' 64.
                    mask(i) = _isInside(_originX + (left + i Mod _tileSize + 0.5) * _cellWidth, _originY + (top + i \ _tileSize + 0.5) * _cellHeight)
                Next
                _maskTiles(key) = mask
            End If
            ' Row 130 and column 70 give index 2 × 64 + 6 = 134. AndAlso skips the wrapped read
            ' for outside cells, so buffer is left untouched there.
            Return mask((row Mod _tileSize) * _tileSize + column Mod _tileSize) AndAlso _source.ReadCell(row, column, buffer)
        End Function

    End Class

    Friend NotInheritable Class TileGrid
        Public ReadOnly _scaleX As Double
        Public ReadOnly _scaleY As Double
        Public ReadOnly _baseValue As Double
        Public ReadOnly _rows As Integer
        Public ReadOnly _columns As Integer
        Public ReadOnly _levels As Integer
        Public ReadOnly _ticks As Integer
        ''' <summary>
        ''' Blocks of the grid stored under a Long key.
        ''' </summary>
        Public ReadOnly _cells As Dictionary(Of Long, TileBlock)
    End Class

    Friend NotInheritable Class ContourData
        Public _version As Integer
        Public _lowValues As Double()
        Public _highValues As Double()
        Public _midValues As Double()
        Public _minimums As List(Of Double)
        Public _maximums As List(Of Double)
        Public _averages As List(Of Double)
        Public _counts As List(Of Integer)
        Public _totals As List(Of Double)
        Public _lookup As Dictionary(Of Long, List(Of Integer))
    End Class

    ''' <summary>
    ''' Stores mesh information
    ''' </summary>
    Public NotInheritable Class TerrainMeshData
        ''' <summary>
        ''' Pairs the Helix WPF model with its SharpDX geometry and keeps the raw position, colour,
        ''' normal, index and UV arrays beside them.
        ''' </summary>
        Public _meshModel As HelixToolkit.Wpf.SharpDX.MeshGeometryModel3D
        Friend _geometry As HelixToolkit.SharpDX.MeshGeometry3D
        Public _vertexCount As Integer
        Public _indexCount As Integer
        Public _columns As Integer
        Public _rows As Integer
        Public _stride As Integer
        Public _positions As Single()
        Public _colorBytes As Byte()
        Public _normalBytes As Byte()
        Friend _triangles As Integer()
        Public _normals As Single()
        Public _uvs As Single()
        Friend _texture As HelixToolkit.SharpDX.TextureModel
        Friend _texturePath As String
        Friend _label As String
    End Class

    Public Enum OverlayMode
        Elevation
        Drape
    End Enum

    Public Enum ShadingMode
        PerPixel
        PerVertex
    End Enum

    Private NotInheritable Class SolverState
        Private ReadOnly _xValues As Double()
        Private ReadOnly _yValues As Double()
        Private ReadOnly _zValues As Double()
        Private ReadOnly _indices As Integer()
        Private ReadOnly _mask As Boolean()
        Private ReadOnly _cancellationToken As CancellationToken
        Private ReadOnly _width As Integer
        Private ReadOnly _height As Integer
        Private _isRunning As Boolean
        Public _hasChanged As Boolean
        Public _visited As Boolean()
        Private _inQueue As Boolean()
        Private _distances As Single()
        Private _parents As Integer()
        Private _settled As Boolean()
        Private _elevations As Single()
        Private _queue As Integer()
        Private _nextQueue As Integer()
        Private _rowIndex As Integer()
        Private _columnIndex As Integer()
        Private _queueCount As Integer
        Private _nextCount As Integer
        Private _iteration As Integer
        Private _minX As Double
        Private _minY As Double
        Private _maxX As Double
        Private _maxY As Double
        Private _cellSize As Double
        Private _columns As Integer
        Private _rows As Integer
        Private _tolerance As Double
        Private Const StepFraction As Double = 0.05
        Private Const NegativeEpsilon As Double = -0.000000001
        Private Const MaxIterations As Integer = 150000
    End Class

    Private NotInheritable Class FloodFillJob
        Private ReadOnly _source As RasterSource
        Private ReadOnly _cache As CachedTileSource
        Private ReadOnly _tileSize As Integer
        Private ReadOnly _threshold As Double
        ''' <summary>
        ''' Takes four Double values and decides whether flow passes; _distance below has the same
        ''' four inputs and returns a Double.
        ''' </summary>
        Private ReadOnly _canFlow As Func(Of Double, Double, Double, Double, Boolean)
        Private ReadOnly _distance As Func(Of Double, Double, Double, Double)
        Private ReadOnly _graph As EdgeGraph
        Private ReadOnly _cancellationToken As CancellationToken
        Private _width As Integer
        Private _height As Integer
        Private ReadOnly _visitedTiles As Dictionary(Of Integer, Boolean())
        Private _neighbours As Integer()()
        Private _count As Integer
        Private ReadOnly _queue As List(Of Integer)
        Private ReadOnly _offsets As Integer()
        Private ReadOnly _flags As Boolean()
        Private ReadOnly _levels As Double()
        Private ReadOnly _order As Integer()
        Public _isCancelled As Boolean
    End Class

    Public NotInheritable Class EdgeGraph
        Public ReadOnly _xCoords As List(Of Double)
        Public ReadOnly _yCoords As List(Of Double)
        Public ReadOnly _zCoords As List(Of Double)
        Public ReadOnly _edgeIds As List(Of Integer)
        Public _isClosed As Boolean
        Public _totalLength As Double
        ''' <summary>
        ''' Maps a pair of Long keys to a vertex position in the coordinate lists.
        ''' </summary>
        Public ReadOnly _vertexIndex As Dictionary(Of (Long, Long), Integer)
    End Class

    Public Structure Segment
        Public _startTick As Long
        Public _endTick As Long
        Public _startValue As Double
        Public _endValue As Double
        Public _slope As Double
    End Structure

    Partial Public NotInheritable Class WrappedSource
        Inherits RasterSource

        Private ReadOnly _raster As RasterFile

        ''' <summary>
        ''' Reads the raster's pixel at the cell, counted from the start row and column; False
        ''' outside the raster.
        ''' </summary>
        Public Overrides Function ReadCell(row As Integer, column As Integer, buffer As Single()) As Boolean
            ' Shift the requested cell by the start offsets into raster pixel coordinates.
            Dim r = _startRow + row, c = _startColumn + column
            ' Bounds check in raster coordinates; on False, buffer is not written.
            If r < 0 OrElse c < 0 OrElse r >= _raster.Height OrElse c >= _raster.Width Then Return False
            ' Row-major flat index: with width 100, pixel (2, 3) is element 203.
            buffer(0) = _raster.PixelValues(r * _raster.Width + c)
            Return True
        End Function

    End Class

    Partial Public NotInheritable Class GdalRasterSource
        Inherits RasterSource

        Private _dataset As OSGeo.GDAL.Dataset
        Private _band As OSGeo.GDAL.Band
        Private ReadOnly _noData As Single
        Private ReadOnly _hasNoData As Boolean
        ''' <summary>
        ''' When set, ReadCell counts rows from the bottom of the band instead of the top.
        ''' </summary>
        Private ReadOnly _invertY As Boolean

        ''' <summary>
        ''' Reads one pixel of the band, counting rows from the bottom when _invertY is set; False
        ''' where the read fails or the pixel holds the no-data value.
        ''' </summary>
        Public Overrides Function ReadCell(row As Integer, column As Integer, buffer As Single()) As Boolean
            Dim r = _startRow + row, c = _startColumn + column
            ' Applied after the start-row offset: with YSize 500, r = 0 becomes 499.
            If _invertY Then r = _band.YSize - 1 - r
            ' Reads a 1 × 1 window at column c, row r straight into buffer(0); any result other
            ' than CE_None counts as no data.
            If _band.ReadRaster(c, r, 1, 1, buffer, 1, 1, 0, 0) <> OSGeo.GDAL.CPLErr.CE_None Then Return False
            ' Exact equality with the no-data value decides the cell; without a no-data value
            ' every successful read counts.
            Return Not (_hasNoData AndAlso buffer(0) = _noData)
        End Function

        ''' <summary>
        ''' Frees the band before the dataset it belongs to, then clears both so a second Dispose
        ''' finds Nothing and does no further work.
        ''' </summary>
        Public Overrides Sub Dispose()
            _band?.Dispose()
            _dataset?.Dispose()
            _band = Nothing
            _dataset = Nothing
        End Sub

    End Class

    Private NotInheritable Class CachedTileSource
        Private ReadOnly _source As RasterSource
        Private ReadOnly _tiles As Dictionary(Of Integer, Single())
        ''' <summary>
        ''' Fixed tile edge in cells for the cached tiles held in _tiles.
        ''' </summary>
        Private Const TileSize As Integer = 64
    End Class

    Friend NotInheritable Class TileBlock
        Public _x As Integer
        Public _y As Integer
        Public _blockWidth As Integer
        Public _blockHeight As Integer
        Public _values As Single()
        ''' <summary>
        ''' Holds raw bytes next to the decoded Single values of the same block.
        ''' </summary>
        Public _rawBytes As Byte()
    End Class

    Public Structure SampleRecord
        Public _time As Long
        Public _id As Long
        Public _value As Double
    End Structure

    Friend Structure VertexRecord
        Public _longitude As Double
        Public _latitude As Double
        Public _flag As Byte
        Public _index As Integer
        Public _group As Integer
        Public _weight As Double
        Public _start As Integer
        Public _end As Integer
    End Structure

    Public Structure Coordinate3D
        Public _x As Double
        Public _y As Double
        Public _z As Double
    End Structure

End Module
