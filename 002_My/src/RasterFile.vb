' Wraps GDAL raster access. It holds an input Dataset and an output Dataset, the map extent and an
' open flag, and exposes read-only size, band, georeferencing (origin, pixel size, scale, skew,
' rotation) and driver facts. MapController2 holds three of these and RasterLayer holds one, and
' both reach Dispose, which releases the datasets under _syncRoot.
#Region "Imports"

Imports MapWinGIS
Imports OSGeo.GDAL

#End Region '"Imports"

Public NotInheritable Partial Class RasterFile : Implements IDisposable

#Region "Fields"

    Private _dataset As OSGeo.GDAL.Dataset

    Private _outputDataset As OSGeo.GDAL.Dataset

    Private ReadOnly _syncRoot As Object

    ''' <summary>
    ''' A second lock object, separate from _syncRoot; Dispose takes only _syncRoot.
    ''' </summary>
    Private ReadOnly _writeLock As Object

    Private _extent As MapExtent

    Private _isOpen As Boolean

#End Region '"Fields"

#Region "Properties"

    Public ReadOnly Property Path As String

    Public ReadOnly Property Width As Integer

    Public ReadOnly Property Height As Integer

    Public ReadOnly Property BandCount As Integer

    Public ReadOnly Property OriginX As Double

    Public ReadOnly Property OriginY As Double

    Public ReadOnly Property PixelWidth As Double

    Public ReadOnly Property PixelHeight As Double

    Public ReadOnly Property Units As String

    Public ReadOnly Property Rotation As Double

    Public ReadOnly Property HasRotation As Boolean

    Public ReadOnly Property DriverName As String

    Public ReadOnly Property RowCount As Integer

    Public ReadOnly Property ColorTable As PaletteMode

    Public ReadOnly Property IsDirty As Boolean

    Public ReadOnly Property Description As String

    Public ReadOnly Property BlockSize As Integer

    Public ReadOnly Property ScaleX As Double

    Public ReadOnly Property ScaleY As Double

    Public ReadOnly Property SkewX As Double

    Public ReadOnly Property SkewY As Double

    Public ReadOnly Property IsValid As Boolean

    Friend ReadOnly Property PixelValues As Integer()

    Friend ReadOnly Property ValueCount As Integer

#End Region '"Properties"

    ''' <summary>
    ''' Releases both GDAL datasets and closes the file.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Taking _syncRoot keeps other code that locks the same object from seeing one dataset
        ' released and the other not.
        SyncLock _syncRoot
            _dataset?.Dispose()
            _outputDataset?.Dispose()
            ' Nulling both fields after disposal makes any later Dispose skip them through ?., so
            ' repeated calls are harmless.
            _dataset = Nothing
            _outputDataset = Nothing
            _isOpen = False
        End SyncLock
    End Sub

End Class
