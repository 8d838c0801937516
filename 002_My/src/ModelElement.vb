' Abstract base for model elements that expose indexed values and names through a lookup-table
' interface, together with display properties and a lock-guarded cache of raster entries.
' Subclasses supply the value, name, count and index lookups. The cache maps string keys to
' records that hold a raster, a use count and a last-access stamp. Dispose releases the cached
' rasters under the lock and resets the cache, its size and the ready flag together.
Imports System.Globalization
Imports ACadSharp.Entities
Imports OSGeo.GDAL
Imports OSGeo.OGR
Imports OSGeo.OSR
Imports MWGeometry = MapWinGIS.Geometry
Imports NTSGeometry = NetTopologySuite.Geometries.Geometry
Imports NTSPoint = NetTopologySuite.Geometries.Point
Imports NTSLineString = NetTopologySuite.Geometries.LineString

Partial Public MustInherit Class ModelElement
    Implements ILookupTable, IDisposable
    'Neu 27.10.2022
    Public Property Caption As String
    Public Property Description As String
    Public Property Units As String
    Public Property Format As String
    Public Property Category As String
    Public Property Tag As String
    Public Property Notes As String
    Public Property IsVisible As Boolean
    Public Property Label As String
    Public Property Scale As Double
    ''' <summary>
    ''' Dispose changes entryCache, loadedKeys, cacheSize and ready only while holding this object,
    ''' so the four change together.
    ''' </summary>
    Private ReadOnly cacheLock As Object
    Private ReadOnly entryCache As Dictionary(Of String, EntryRecord)
    Private ReadOnly loadedKeys As HashSet(Of String)
    ''' <summary>
    ''' Reset to zero whenever the cache is emptied.
    ''' </summary>
    Private cacheSize As Long
    Private changed As Boolean
    Private priorityValue As Integer
    Friend Shared OwnerControl As Control
    Private extent As MapExtent
    ''' <summary>
    ''' Dispose sets this to False, and IsReady reports it.
    ''' </summary>
    Private ready As Boolean
    Protected Shared ReadOnly NumberCulture As CultureInfo
    Private Class EntryRecord
        Public Raster As RasterFile
        Public UseCount As Integer
        Public LastAccess As Long
    End Class
    Public ReadOnly Property IsReady As Boolean
        Get
            Return ready
        End Get
    End Property
    Public Property Priority As Integer
        Get
            Return priorityValue
        End Get
        Set(value As Integer)
            priorityValue = value
        End Set
    End Property
    Public ReadOnly Property HasChanges As Boolean
        Get
            Return changed
        End Get
    End Property
    Public MustOverride Function GetValue(sender As Integer) As Double Implements ILookupTable.GetValue
    Public MustOverride Function ReadName(sender As Integer) As String Implements ILookupTable.GetName
    Public MustOverride Function ReadCount(sender As Integer) As Integer
    Public MustOverride Function FindIndex(value As Double) As Integer Implements ILookupTable.FindIndex
    ''' <summary>
    ''' Releases every cached raster and empties the cache, so the element is no longer ready.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        SyncLock cacheLock
            ' Each raster is released before Clear runs, because once Clear has run the loop would
            ' find no entries to dispose.
            For Each entry In entryCache.Values
                entry.Raster.Dispose()
            Next
            entryCache.Clear()
            loadedKeys.Clear()
            cacheSize = 0
            ready = False
        End SyncLock
    End Sub
End Class
