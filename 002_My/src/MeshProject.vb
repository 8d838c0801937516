' Holds one mesh project: file and descriptive metadata, the source, origin and target grids,
' start and end raster processors, the current and previous RenderSettings, extents and a map
' view. Stored properties read and write their fields with no checks. Derived ones (IsEmpty,
' HasData, IsReady, IsValid, Status, LayerCount) are computed on each read, and IsReady and
' IsValid read PreviousStyle rather than Style. Dispose runs under a private lock, releases the
' map view and bounds, drops the value arrays and sets a flag that makes later calls return at
' once.
Imports System.ComponentModel

Partial Public Class MeshProject : Implements IDisposable, IDataSource

    Private _filePath, _fileName As String, _displayName As String, _sourceGrid As ShapeDocument

    ''' <summary>
    ''' _mapView is owned here because Dispose disposes it, so a MapLayer taken from MapView must
    ''' not be used after the project is disposed.
    ''' </summary>
    Private _layers As SignalProcessor, _mapView As MapLayer, _projection As String, _disposed As Boolean, _comment, _author, _version, _source As String

    Private _originGrid, _targetGrid As ShapeDocument

    Private _startPoint As IRasterProcessor, _endPoint As IRasterProcessor, _renderer As LayerInfo

    Private _style, _previousStyle As RenderSettings

    Public Const NoDataValue As Double = -2

    ''' <summary>
    ''' Extent can be replaced through its setter, but only _bounds is disposed by Dispose.
    ''' </summary>
    Private _extent, _bounds As BufferedSource

    Private _scale As Double

    ''' <summary>
    ''' Private lock object, so concurrent Dispose calls run one at a time and only the first does
    ''' the work.
    ''' </summary>
    Private ReadOnly _syncLock As New Object
    Private _sourceValues As Single(), _targetValues As Single()

    ''' <summary>
    ''' Releases the map view and the bounds the project holds; a second call does nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        SyncLock _syncLock
            ' Returning inside SyncLock still releases the lock.
            If _disposed Then Return
            ' The ?. operator skips a view or bounds that was never set.
            _mapView?.Dispose()
            _bounds?.Dispose()
            ' Dropping the array references lets the arrays be collected; both fields read Nothing
            ' afterwards.
            _sourceValues = Nothing
            _targetValues = Nothing
            _disposed = True
        End SyncLock
    End Sub

    Public Property FilePath() As String
        Get
            Return _filePath
        End Get
        Set(ByVal value As String)
            _filePath = value
        End Set
    End Property

    Public Property FileName() As String
        Get
            Return _fileName
        End Get
        Set(ByVal value As String)
            _fileName = value
        End Set
    End Property

    Public ReadOnly Property DisplayName() As String
        Get
            Return _displayName
        End Get
    End Property

    Public ReadOnly Property SourceGrid() As ShapeDocument
        Get
            Return _sourceGrid
        End Get
    End Property

    Public ReadOnly Property Layers() As SignalProcessor
        Get
            Return _layers
        End Get
    End Property

    Public ReadOnly Property MapView() As MapLayer
        Get
            Return _mapView
        End Get
    End Property

    Public Property Projection() As String
        Get
            Return _projection
        End Get
        Set(ByVal value As String)
            _projection = value
        End Set
    End Property

    Public Property Comment() As String
        Get
            Return _comment
        End Get
        Set(ByVal value As String)
            _comment = value
        End Set
    End Property

    Public Property Author() As String
        Get
            Return _author
        End Get
        Set(ByVal value As String)
            _author = value
        End Set
    End Property

    Public Property Version() As String
        Get
            Return _version
        End Get
        Set(ByVal value As String)
            _version = value
        End Set
    End Property

    Public Property Source() As String
        Get
            Return _source
        End Get
        Set(ByVal value As String)
            _source = value
        End Set
    End Property

    Public Property OriginGrid() As ShapeDocument
        Get
            Return _originGrid
        End Get
        Set(ByVal value As ShapeDocument)
            _originGrid = value
        End Set
    End Property

    Public Property TargetGrid() As ShapeDocument
        Get
            Return _targetGrid
        End Get
        Set(ByVal value As ShapeDocument)
            _targetGrid = value
        End Set
    End Property

    Public Property StartPoint() As IRasterProcessor
        Get
            Return _startPoint
        End Get
        Set(ByVal value As IRasterProcessor)
            _startPoint = value
        End Set
    End Property

    Public Property EndPoint() As IRasterProcessor
        Get
            Return _endPoint
        End Get
        Set(ByVal value As IRasterProcessor)
            _endPoint = value
        End Set
    End Property

    ''' <summary>
    ''' Status shows this value plus one.
    ''' </summary>
    Public Property SelectedIndex() As Integer

    Public ReadOnly Property IsEmpty() As Boolean
        Get
            ' True when either point is unset; False requires both StartPoint and EndPoint.
            Return _endPoint Is Nothing OrElse _startPoint Is Nothing
        End Get
    End Property

    Public Property Renderer() As LayerInfo
        Get
            Return _renderer
        End Get
        Set(ByVal value As LayerInfo)
            _renderer = value
        End Set
    End Property

    Public Property Style() As RenderSettings
        Get
            Return _style
        End Get
        Set(ByVal value As RenderSettings)
            _style = value
        End Set
    End Property

    Public Property PreviousStyle() As RenderSettings
        Get
            Return _previousStyle
        End Get
        Set(ByVal value As RenderSettings)
            _previousStyle = value
        End Set
    End Property

    Public Property Extent() As BufferedSource
        Get
            Return _extent
        End Get
        Set(ByVal value As BufferedSource)
            _extent = value
        End Set
    End Property

    Public ReadOnly Property Bounds() As BufferedSource
        Get
            Return _bounds
        End Get
    End Property

    Public ReadOnly Property Scale() As Double
        Get
            Return _scale
        End Get
    End Property

    Public ReadOnly Property IsReady() As Boolean
        Get
            ' Requires PreviousStyle and its ColorBreaks list to be non-Nothing; True once that
            ' list holds at least one break, whatever Style contains.
            Return PreviousStyle.ColorBreaks.Count > 0
        End Get
    End Property

    Public ReadOnly Property IsValid() As Boolean
        Get
            ' Mirrors PreviousStyle.ShowShadow, so it needs PreviousStyle set and ignores Style.
            Return PreviousStyle.ShowShadow
        End Get
    End Property

    ''' <summary>
    ''' AndAlso skips reading PointCount when there is no origin grid, so a missing grid gives False
    ''' rather than an exception.
    ''' </summary>
    Public ReadOnly Property HasData() As Boolean
        Get
            Return _originGrid IsNot Nothing AndAlso _originGrid.PointCount <> ShapeDocument.EmptyPointCount
        End Get
    End Property

    Public ReadOnly Property Status() As String
        Get
            ' Example: FilePath "mesh" with SelectedIndex 2 gives "mesh_3".
            Return _filePath & "_" & (SelectedIndex + 1)
        End Get
    End Property

    Public ReadOnly Property LayerCount() As Integer
        Get
            ' 0 when EndPoint is unset; otherwise the length of EndPoint's ghqm, which must then
            ' be non-Nothing.
            Return If(_endPoint Is Nothing, 0, _endPoint.ghqm.Length)
        End Get
    End Property

End Class
