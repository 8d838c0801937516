Imports OSGeo.GDAL

Partial Public Class RasterTileCache
    Implements IDisposable

    Private Const TileSize As Integer = 256
    Private Const MaxTiles As Integer = 64
    Private dataset As Dataset
    Private band As Band
    Private ReadOnly rasterWidth As Integer
    Private ReadOnly rasterHeight As Integer
    Private ReadOnly geoTransform As Double()
    Private ReadOnly noDataValue As Double
    ''' <summary>
    ''' Each tile key maps to its own node in tileList, so a tile can be found and relinked in
    ''' constant time.
    ''' </summary>
    Private ReadOnly tileIndex As Dictionary(Of Long, LinkedListNode(Of KeyValuePair(Of Long, Single())))
    Private ReadOnly tileList As LinkedList(Of KeyValuePair(Of Long, Single()))
    Private ReadOnly cacheLock As Object

    ''' <summary>
    ''' Empties the tile cache and releases the GDAL band and dataset.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        SyncLock cacheLock
            tileIndex.Clear()
            tileList.Clear()
            band?.Dispose()
            dataset?.Dispose()
            band = Nothing
            dataset = Nothing
        End SyncLock
    End Sub

End Class
