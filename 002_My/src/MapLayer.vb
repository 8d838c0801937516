' Keeps one AxMap layer's drawing state: opacity, redraw mode and label that callers may set; a
' key, scale and SignalProcessor they can only read; and a private list of per-tile records whose
' size TileCount reports. Dispose releases the DibSection and empties that list once.
Imports AxMapWinGIS

Partial Public Class MapLayer : Implements IDisposable, IMapLayer

    ''' <summary>
    ''' ReadOnly, so these are fixed after construction; Dispose therefore empties _tiles in place
    ''' rather than replacing it.
    ''' </summary>
    Private ReadOnly _map As AxMap, _layers As SignalProcessor, _monitor As MeshMonitor, _tiles As List(Of TileState), _dib As DibSection
    Private _key As String, _opacity As Double, _disposed As Boolean
    Private _scale As Double, _redrawMode As MapWinGIS.tkRedrawType, _label As String

    Public Property Opacity() As Double
        Get
            Return _opacity
        End Get
        Set(ByVal value As Double)
            _opacity = value
        End Set
    End Property

    Public Property RedrawMode() As MapWinGIS.tkRedrawType
        Get
            Return _redrawMode
        End Get
        Set(ByVal value As MapWinGIS.tkRedrawType)
            _redrawMode = value
        End Set
    End Property

    Public Property Label() As String
        Get
            Return _label
        End Get
        Set(ByVal value As String)
            _label = value
        End Set
    End Property

    Public ReadOnly Property Layers() As SignalProcessor
        Get
            Return _layers
        End Get
    End Property

    Public ReadOnly Property Key() As String
        Get
            Return _key
        End Get
    End Property

    Public ReadOnly Property Scale() As Double
        Get
            Return _scale
        End Get
    End Property

    Public ReadOnly Property TileCount() As Integer
        Get
            ' Returns 0 once Dispose has cleared the list.
            Return _tiles.Count
        End Get
    End Property

    ''' <summary>
    ''' Releases the layer's own DibSection and its tiles; a second call does nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If _disposed Then Return
        _dib.Dispose()
        _tiles.Clear()
        ' Set last, so if _dib.Dispose throws, the flag stays False and a later call tries again.
        _disposed = True
    End Sub

    Private Class TileState
        Public _surfaceMode, _previousTile As SurfaceMode
        Public _image As MapWinGIS.Image, _index As Integer
        Public _origin, _target As IRasterProcessor
        Public _width, _height, _stride As Integer, _isVisibleTile As Boolean, _isDirty As Boolean
        Public _column, _row, _rank As Integer
        Public _cursor As IRasterProcessor, _tileStyle As RenderSettings, _level As Integer, _isLocked As Boolean
        ''' <summary>
        ''' MapExtent is a structure, so an unassigned one has every member zero, and IsEmpty
        ''' reports that as non-empty; MapExtent.Empty is the only value IsEmpty recognises.
        ''' </summary>
        Public _bounds, _clipBounds As MapExtent, _overrideStyle As RenderSettings, _frameCount As Integer
    End Class

End Class
