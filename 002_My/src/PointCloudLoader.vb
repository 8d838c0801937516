' Declares the module-level state and data types for loading terrain tiles. Constants set block
' sizes, job and cell limits, and simplification and distance thresholds. Module fields track
' active tiles, a Windows Forms refresh timer, timestamps, pending, queued, running and completed
' jobs, and per-level counts and distances. LoadedTile groups a tile's TileNode list; TileNode
' links nodes into a tree through Parent and Children, with bounds, mesh, texture and loading
' flags; TileJob carries one node's load request and its outcome.
Imports System.Collections.Concurrent
Imports Numerics = System.Numerics
Imports Media3D = System.Windows.Media.Media3D

Public Module PointCloudLoader

    Private Const THREADS_PER_BLOCK_1D As Integer = 64
    Private Const THREADS_PER_BLOCK_2D As Integer = 128
    Private Const MAX_GROUPS_PER_POINT_BLOCK As Integer = 1

    ''' <summary>
    ''' The four simplification distances rise in order: 150 &lt; 500 &lt; 2000 &lt; 6000.
    ''' </summary>
    Private Const SIMPLIFICATION_DISTANCE_SMALL As Double = 150.0
    Private Const SIMPLIFICATION_DISTANCE_MEDIUM As Double = 500.0
    Private Const SIMPLIFICATION_DISTANCE_LARGE As Double = 2000.0
    Private Const SIMPLIFICATION_DISTANCE_HUGE As Double = 6000.0

    Private Const MAX_GROUPS_PER_BLOCK As Integer = 512

    Private Const MAX_CELL_SIZE_METERS As Double = 100.0
    Private Const MAX_CONCURRENT_JOBS As Integer = 6
    ''' <summary>
    ''' Though declared near, far, mid, the values order as NEAR 8000 &lt; MID 10000 &lt; FAR 20000.
    ''' </summary>
    Private Const DISTANCE_LIMIT_NEAR As Double = 8000.0
    Private Const DISTANCE_LIMIT_FAR As Double = 20000.0
    Private Const DISTANCE_LIMIT_MID As Double = 10000.0
    Private Const USE_ASYNC_LOADING As Boolean = True

    Private ReadOnly ActiveTiles As List(Of LoadedTile)
    ''' <summary>
    ''' A Windows Forms Timer raises its Tick event on the thread that runs its message loop,
    ''' normally the UI thread.
    ''' </summary>
    Private RefreshTimer As System.Windows.Forms.Timer
    Private StatusText As String
    Private LastUpdate As Date
    Private LastCameraMove As Date
    Private LastLoad As Date
    Private LastPrune As Date
    Private IsUpdating As Boolean
    Private PendingJobs As List(Of TileJob)
    ''' <summary>
    ''' A Queue hands jobs back in first-in, first-out order; ReadOnly fixes the queue object, not
    ''' its contents.
    ''' </summary>
    Private ReadOnly JobQueue As Queue(Of TileJob)
    Private RunningJobs As Integer
    Private CompletedJobs As Integer
    ''' <summary>
    ''' A captured SynchronizationContext lets work started elsewhere be posted back to the thread
    ''' it belongs to.
    ''' </summary>
    Private UiContext As Threading.SynchronizationContext
    Private LevelCounts() As Integer
    Private LevelDistances() As Single

    Public NotInheritable Class LoadedTile
        Implements IFeatureSource

        Public ReadOnly Layer As SurfaceDefaults.TerrainLayer
        Friend ReadOnly Settings As ExportSettings
        Public ReadOnly Name As String
        Public ReadOnly Index As Integer
        Friend ReadOnly Nodes As List(Of TileNode)
        Friend ReadOnly Source As TileSource
        Friend Palette As RenderSettings
        Friend FilePath As String
        Friend Progress As Double
        Friend Status As String
        Friend Version As SurfaceDefaults.ColorRamp
        Friend Comment As String
        Friend Metadata As MemorySnapshot
        ''' <summary>
        ''' ConcurrentDictionary accepts concurrent reads and updates from several threads without a
        ''' separate lock.
        ''' </summary>
        Private ReadOnly _fileSizes As ConcurrentDictionary(Of String, Long)
        Private _disposed As Boolean

        ''' <summary>
        ''' Private, so Header is reachable only through an IFeatureSource reference, where it
        ''' appears as Catalog.
        ''' </summary>
        Private ReadOnly Property Header As ExportSettings Implements IFeatureSource.Catalog
    End Class

    Friend NotInheritable Class TileNode
        Public MeshSource As TerrainConstants.TerrainMeshData
        Public Parent As TileNode
        ''' <summary>
        ''' Children is an array, so a node's child count is fixed when the array is created.
        ''' </summary>
        Public Children As TileNode()
        Public IsLeaf As Boolean
        Public LastUsed As Date
        Public Level As Integer
        Public MinX As Double
        Public MinY As Double
        Public MaxX As Double
        Public MaxY As Double
        Public Model As HelixToolkit.Wpf.SharpDX.MeshGeometryModel3D
        Public MeshData As HelixToolkit.SharpDX.MeshGeometry3D
        Public IsVisible As Boolean
        Public IsLoaded As Boolean
        Public IsLoading As Boolean
        Public PointCount As Integer
        Public Texture As HelixToolkit.SharpDX.TextureModel
        Public FilePath As String
        Public FileSize As Long
        Public Row As Integer
        Public Column As Integer
        Public Distance As Double
        Public IsQueued As Boolean
        Public IsDirty As Boolean
        Public Priority As Integer
        Public Key As String
        Public LoadedAt As Date
        Public RetryCount As Integer
        Public MinZ As Single
        Public MaxZ As Single
        Public IsCancelled As Boolean
    End Class

    Private NotInheritable Class TileJob
        Public Id As Integer
        Public Tile As LoadedTile
        Public Node As TileNode
        Public IsReload As Boolean
        Public Level As Integer
        Public FilePath As String
        Public Ramp As SurfaceDefaults.ColorRamp
        Public Settings As RenderSettings
        Public Data As TerrainConstants.Coordinate3D
        Public IsCancelled As Boolean
        Public Mesh As HelixToolkit.SharpDX.MeshGeometry3D
        Public HasTexture As Boolean
        Public Buffer As Byte()
        Public ErrorMessage As String
        Public Attempt As Integer
        Public IsPriority As Boolean
        Public PointCount As Integer
        Public Colors As RenderSettings
        Public IsCompleted As Boolean
        Public Meshes As HelixToolkit.SharpDX.MeshGeometry3D()
    End Class

    ''' <summary>
    ''' As a Structure, a box is copied by value when assigned or passed.
    ''' </summary>
    Private Structure BoundingBox
        Public Min As Numerics.Vector3
        Public Max As Numerics.Vector3
    End Structure

    Private NotInheritable Class CameraSample
        Public Scene As SceneEditorForm
        Public Position As Media3D.Point3D
        Public Direction As Media3D.Vector3D
        Public Yaw As Double
        Public Pitch As Double
        Public Distance As Double
        Public FieldOfView As Double
        Public Frame As Integer
    End Class

End Module
