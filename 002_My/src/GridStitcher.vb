''' <summary>
''' Keeps one stitched raster in memory: a flat single-precision pixel buffer with its origin, cell
''' size, column, row and band counts, together with patch surfaces and patch entries split into
''' stitch and fill arrays. Through IRasterProcessor it exposes the buffer as a single layer and
''' reports no shape document. Dispose runs under a private lock, empties the buffer and both lists,
''' and marks the instance not ready, so callers that share a stitcher can dispose it more than
''' once.
''' </summary>
Public NotInheritable Class GridStitcher
    Implements IRasterProcessor, IDisposable

    Public Const GridExtension As String = ".gridtin"
    Public Const GridTiffExtension As String = ".gridtin.tif"
    Public Const ManifestFileName As String = "manifest.xml"
    Public Const FormatVersion As Integer = 1
    Public Const StitchKey As String = "Stitch"
    Public Const PatchKey As String = "Patch"
    Public Const RuleKey As String = "Rule"
    Public Const FillKey As String = "Fill"
    Public Const TopKey As String = "Top"
    Public Const StitchPatchPath As String = "patches/stitch.stetin"
    Public Const NoDataValue As Double = -9999

    Private _manifestPath As String

    Private _gridPath As String

    Private _isReady As Boolean

    Private _rootPath As String

    Public Const SurfaceFileName As String = "surface.gridtin"

    Private ReadOnly _patches As List(Of LayerSurface)
    Private ReadOnly _entries As List(Of PatchEntry)
    Private _stitchEntries() As PatchEntry
    Private _fillEntries() As PatchEntry
    Private _surfaceName As String

    Private _ruleName As String

    Private _tempPath As String

    Private _disposed As Boolean
    Private ReadOnly _syncRoot As Object

    ''' <summary>
    ''' The buffer is shared by reference with ghqm. After Dispose it is Nothing, so ghqm then
    ''' yields a one-element array holding Nothing.
    ''' </summary>
    Private _pixels() As Single
    Private _pixelsLoaded As Boolean
    Private _originX As Double

    Private _originY As Double

    Private _cellSize As Double

    Private _columns As Integer

    Private _rows As Integer

    Private _bandCount As Integer

    ''' <summary>
    ''' The pixel buffer as one layer. A stitched grid holds no shape document.
    ''' </summary>
    Public ReadOnly Property ghqm As Single()() Implements IRasterProcessor.ghqm
        Get
            ' A new outer array is built on each read, but its one element is this same buffer, so
            ' writes through it change _pixels.
            Return {_pixels}
        End Get
    End Property

    Public ReadOnly Property adiu As ShapeDocument Implements IRasterProcessor.adiu
        Get
            Return Nothing
        End Get
    End Property

    Private Const MaxKernelSize As Integer = 64
    Public Const ReservedByteHigh As Byte = 254

    Public Const ReservedByteMax As Byte = 255

    ''' <summary>
    ''' Drops the pixel buffer and the patch lists; a second call does nothing.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        SyncLock _syncRoot
            If _disposed Then Return
            _pixels = Nothing
            _pixelsLoaded = False
            _patches.Clear()
            _entries.Clear()
            _isReady = False
            _disposed = True
        End SyncLock
    End Sub

End Class
