' Holds a map tile source's settings (URL, layers, zoom, caching, retries, extent) together with
' per-instance fetch state: a concurrent tile-key queue, progress counters, a GDAL dataset and
' last-error tracking.
Imports System.Collections.Concurrent
Imports System.Threading

Public NotInheritable Class TileSource

    Public Properties As Dictionary(Of String, Object)
    Public Layers As String()
    Public ZoomLevel As Integer
    Public Provider As ImageStats
    Public Url As String
    Public UseCache As Boolean
    Public CachePath As String
    Public RetryCount As Integer
    Public IsEnabled As Boolean
    Public Extent As ExportSettings
    Public Quality As Integer
    Public Coordinates As List(Of Double())
    Public Description As String

    Private ReadOnly _pendingTiles As ConcurrentQueue(Of TileKey)
    Private _completedCount As Integer
    Private _processedBytes As Long
    Private ReadOnly _syncLock As Object
    Private _dataset As OSGeo.GDAL.Dataset
    Private _errorCount As Integer
    Private _lastError As Exception

    Private Const TileSize As Integer = 256
    ''' <summary>
    ''' Half the Web Mercator world width in metres, equal to pi times 6378137.
    ''' </summary>
    Private Const OriginShift As Double = 20037508.342789244
    ''' <summary>
    ''' Web Mercator latitude limit at which the projected world becomes square.
    ''' </summary>
    Private Const MaxLatitude As Double = 85.05112878
    Private Const MaxConcurrency As Integer = 16

    Private Shared ReadOnly _throttle As SemaphoreSlim
    Private _bounds As List(Of Double())
    Private ReadOnly _boundsLock As Object

    ''' <summary>
    ''' Addresses one tile by zoom, column and row, with a separate Index.
    ''' </summary>
    Private Structure TileKey
        Public Zoom As Integer
        Public Column As Integer
        Public Row As Integer
        Public Index As Integer
    End Structure

End Class
