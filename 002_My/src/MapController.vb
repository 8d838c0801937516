''' <summary>
''' Holds the state behind a MapWinGIS map control: the current GridStitcher and image with their
''' layer handle, settings and extent, a second previous set, and a pending stitcher. Bounds,
''' column, row and cell counts, and a byte buffer with its size and flag describe the raster. Left,
''' right and active IRasterProcessor sources sit alongside them. Dispose releases all three
''' stitcher fields.
''' </summary>
Public Class MapController
    Implements IDisposable, IDataSource, IMapLayer

    Public Const apox As Double = 3

    Private Const apoy As Integer = 1500000

    Private Const apoz As Integer = 200000

    Private Const appa As Integer = 32

    Private ReadOnly _map As AxMapWinGIS.AxMap
    Private ReadOnly _monitor As MeshMonitor
    Private ReadOnly _decoder As RasterDecoder
    Private _stitcher As GridStitcher
    Private _image As MapWinGIS.Image
    Private _layerHandle As Integer
    Private _gridName As String
    Private _sourceFolder As String
    Private _isLoaded As Boolean
    Private _settings As RenderSettings
    Private _loadedCount As Integer
    Private _isDirty As Boolean
    Private _extent As MapExtent
    Private _isBusy As Boolean
    Private _isCancelled As Boolean
    ''' <summary>
    ''' This is a second copy of the stitcher, layer handle, settings and extent, with _hasPrevious
    ''' marking it as set.
    ''' </summary>
    Private _previousStitcher As GridStitcher
    Private _hasPrevious As Boolean
    Private _previousHandle As Integer
    Private _previousSettings As RenderSettings
    Private _previousExtent As MapExtent
    Private _minX As Double
    Private _minY As Double
    Private _maxX As Double
    Private _maxY As Double
    Private _columns As Integer
    Private _rows As Integer
    Private _cellCount As Integer
    Private _hasBuffer As Boolean
    Private _bufferSize As Integer
    Private _pendingStitcher As GridStitcher
    Private _buffer As Byte()
    Private _leftSource As IRasterProcessor
    Private _rightSource As IRasterProcessor
    Private _isReadOnly As Boolean
    Private _gain As Single
    Private _zoomLevel As Integer
    Private _offsetX As Integer
    Private _offsetY As Integer
    Private _tileWidth As Integer
    Private _tileHeight As Integer
    Private Shared _dib As DibSection
    Private _outputFolder As String
    Private _projectName As String
    Private _unitName As String
    Private _unitSuffix As String
    Private _filterText As String
    Private _project As LayerInfo
    Private _baseLayer As RenderSettings
    Private _topLayer As RenderSettings
    Private _activeSource As IRasterProcessor
    Private _canCancel As Boolean
    Private _lastError As String
    Private _tempPath As String
    Private _fillLayer As RenderSettings
    Private _displayLayer As RenderSettings

    ''' <summary>
    ''' Disposes the current, previous and pending stitchers and drops the buffer. The shared
    ''' DibSection belongs to every controller and stays.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The null-conditional calls skip any stitcher field that is unset. If two fields hold the
        ' same stitcher, its lock and _disposed check make the repeat call do nothing.
        _stitcher?.Dispose()
        _previousStitcher?.Dispose()
        _pendingStitcher?.Dispose()
        _buffer = Nothing
        _hasBuffer = False
        ' The stitcher fields still reference their disposed objects, whose ghqm then returns an
        ' array holding Nothing.
        _isLoaded = False
    End Sub

End Class
