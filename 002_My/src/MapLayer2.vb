''' <summary>
''' A map layer tied to a MapWinGIS map control that acts at once as layer, data source and feature
''' source. It keeps the state for raster tiles: a DibSection and image for pixels, render settings
''' with their min and max values, tile keys, extents, zoom and centre, a refresh timer, and an
''' optional coordinate transformation. Catalog gives interface callers the public Settings, and
''' Dispose releases the timer, transformation and DibSection that the layer owns.
''' </summary>
Public NotInheritable Class MapLayer2
    Implements IDisposable, IMapLayer, IDataSource, IFeatureSource
    ''' <summary>
    ''' Same value as GeoTileGrid.HalfCircumference, π × 6378137 metres.
    ''' </summary>
    Private Const OriginShift As Double = 20037508.342789244
    ''' <summary>
    ''' The latitude at which Web Mercator y reaches OriginShift, which makes the projected world
    ''' square.
    ''' </summary>
    Private Const MaxLatitude As Double = 85.05112878
    Private Const MaxRequests As Integer = 16
    Private Const RefreshDelayMs As Integer = 300
    Private ReadOnly map As AxMapWinGIS.AxMap
    Private ReadOnly monitor As MeshMonitor
    Private ReadOnly dib As DibSection
    Private image As MapWinGIS.Image
    Private layerHandle As Integer
    Private disposed As Boolean
    Public ReadOnly Settings As ExportSettings
    Private titleText As String
    Private isVisible As Boolean
    Private isLoading As Boolean
    Private lastKey As String
    ''' <summary>
    ''' A HashSet, so a key is held at most once however often it is added.
    ''' </summary>
    Private pendingKeys As HashSet(Of String)
    Private refreshPending As Boolean
    Private mapId As String
    Private tileUrl As String
    Private hasPalette As Boolean
    Private palette() As Integer
    Private anchorPoint As SolverPoint
    Private projectionWkt As String
    Private transform As OSGeo.OSR.CoordinateTransformation
    Private needsTransform As Boolean
    Private refreshTimer As System.Windows.Forms.Timer
    Private generation As Integer
    Private lastError As String
    Private lastStatus As String
    Private lastRequest As Date
    Private renderSettings As RenderSettings
    Private renderVersion As Integer
    Private renderDirty As Boolean
    Private ReadOnly decoder As RasterDecoder
    Private tileCount As Integer
    Private lastRenderSettings As RenderSettings
    Private minValues() As Single
    Private lastExtent As MapExtent
    Private lastZoom As Integer
    Private maxValues() As Single
    Private lastCenter As SolverPoint
    Private failedTiles As Integer
    Private requestedExtent As MapExtent
    Private loadedExtent As MapExtent
    Private cacheFolder As String
    Private currentTile As TileBounds
    Private retryCount As Integer
    Private layerKey As String

    ''' <summary>
    ''' Private and reachable only through IFeatureSource; it returns the same ExportSettings
    ''' instance as Settings, so a change made through either is seen through both.
    ''' </summary>
    Private ReadOnly Property Catalog As ExportSettings Implements IFeatureSource.Catalog
        Get
            Return Settings
        End Get
    End Property

    ''' <summary>
    ''' Stops the refresh timer and releases the transformation and the DibSection; a second call
    ''' does nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If disposed Then Return
        ' The ?. calls skip the timer and the transformation when they are Nothing.
        refreshTimer?.Dispose()
        transform?.Dispose()
        dib.Dispose()
        ' The flag is set only after all three releases, so if one of them throws, disposed stays
        ' False and a later call runs the releases again.
        disposed = True
    End Sub

    ''' <summary>
    ''' Holds one tile: a string key, its row and column, an array of levels, and its bounds as
    ''' west, south, east and north edges.
    ''' </summary>
    Private NotInheritable Class TileBounds
        Public Key As String
        Public Levels() As Integer
        Public Row As Integer
        Public Column As Integer
        Public West As Double
        Public South As Double
        Public East As Double
        Public North As Double
    End Class

    ''' <summary>
    ''' As a structure it is copied by value, but Entry is a reference, so every copy points at the
    ''' same CacheEntry.
    ''' </summary>
    Friend Structure CacheKey
        Public Version As Long
        Public Entry As CacheEntry
    End Structure

    ''' <summary>
    ''' Its fields are ReadOnly and cannot be reassigned after construction, though the arrays
    ''' inside the RasterBuffer remain mutable.
    ''' </summary>
    Friend NotInheritable Class CacheEntry
        Public ReadOnly Buffer As RasterBuffer
        Public ReadOnly Index As Integer
    End Class
End Class
