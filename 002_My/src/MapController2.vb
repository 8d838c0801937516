' Ties a MapWinGIS map control to raster data. It keeps the map, a mesh monitor and a decoder
' fixed for its lifetime, and tracks the displayed image and layer handles, the extents, and the
' dirty, visible, loaded and busy flags. It also holds separate slope, flow and depth RasterFile
' instances, each with its own handle, plus an overlay processor with fill and line settings. It
' implements IDisposable, IDataSource and IMapLayer, and Dispose is the point where the three
' rasters are closed.
Imports WinFormAnimation
Imports System.Windows.Interop
Imports System.Windows
Imports System.Xaml
Imports System.Windows.Markup
Imports HelixToolkit
Imports HelixToolkit.Wpf.SharpDX
Imports System.Windows.Media.Media3D
Imports SharpDX
Imports SharpDX.Direct3D9
Imports SharpDX.Direct3D
Public Partial Class MapController2
    Implements IDisposable, IDataSource, IMapLayer

#Region "Fields"

    ''' <summary>
    ''' The map, monitor and decoder are ReadOnly, so they can be set only during construction and
    ''' stay the same objects for the controller's life.
    ''' </summary>
    Private ReadOnly _map As AxMapWinGIS.AxMap

    Private ReadOnly _monitor As MeshMonitor

    Private ReadOnly _decoder As RasterDecoder

    Private _image As MapWinGIS.Image

    Private _layerHandle As Integer

    Private _mapExtent As MapExtent

    Private _isDirty As Boolean

    Private _isVisible As Boolean

    Private _isLoaded As Boolean

    Private _fullExtent As MapExtent

    Private _isBusy As Boolean

    Private _columnCount As Integer

    Private _layerIndex As Integer

    Private _imageHandle As Integer

    Private _drawHandle As Integer

    Public Const MaxLayers As Integer = 20

    Private _element As ModelElement

    Private _elementIndex As Integer

    ''' <summary>
    ''' Slope, flow and depth each pair a RasterFile with an Integer handle; slope and depth add a
    ''' Single scale, and only slope has its own decoder and path.
    ''' </summary>
    Private _slopeRaster As RasterFile

    Private _slopeHandle As Integer

    Private _slopeScale As Single

    Private _slopeDecoder As RasterDecoder

    Private _slopePath As String

    Private _flowRaster As RasterFile

    Private _flowHandle As Integer

    Private _depthRaster As RasterFile

    Private _depthHandle As Integer

    Private _depthScale As Single

    Private Shared _dib As DibSection

    Private _overlayLayer As IRasterProcessor

    Private _showOverlay As Boolean

    Private _overlayFill As RenderSettings

    Private _overlayLine As RenderSettings
#End Region '"Fields"
#Region "Properties"

    ''' <summary>
    ''' Shared, so one value is reported for all controllers rather than per instance.
    ''' </summary>
    Public Shared ReadOnly Property LayerCount As Integer

    Public ReadOnly Property Extent As ModelElement

    Public ReadOnly Property BandCount As Integer

    Public Property Title As String

    Public ReadOnly Property Raster As RasterFile

    Public ReadOnly Property Status As String

    Public Property LegendText As String

    Public ReadOnly Property RowCount As Integer

    Public ReadOnly Property ZoomLevel As Double

    Public ReadOnly Property IsOpen As Boolean

    Public Property FilePath As String

    Public Property FileName As String

    Public Property ExportPath As String

    Public Property TempPath As String

    Public Property LayerInfo As LayerInfo

    Public Property FillStyle As RenderSettings

    Public Property LineStyle As RenderSettings

    Public ReadOnly Property ActiveLayer As IRasterProcessor

    Public ReadOnly Property SelectedLayer As IRasterProcessor

    Public ReadOnly Property IsLocked As Boolean

    Public ReadOnly Property IsDirtyState As Boolean

    Public ReadOnly Property IsRefreshing As Boolean

    Public Property Opacity As Single

    Public Property BandIndex As Integer

    Public Property Caption As String

    Public Property Description As String

    Public Property PointStyle As RenderSettings

    Public Property LabelStyle As RenderSettings

    Public ReadOnly Property HasOverlay As Boolean

    Public ReadOnly Property OverlayName As String

#End Region '"Properties"

    ''' <summary>
    ''' Closes the slope, flow and depth rasters. The shared DibSection belongs to every controller
    ''' and stays.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The ?. calls skip rasters that were never assigned. The fields keep their references
        ' afterwards, but RasterFile.Dispose sets its datasets to Nothing, so calling this Dispose
        ' twice only repeats no-op calls.
        _slopeRaster?.Dispose()
        _flowRaster?.Dispose()
        _depthRaster?.Dispose()
        ' Only _isLoaded is reset here; _isVisible, _isDirty and the handles keep their values.
        _isLoaded = False
    End Sub

End Class
