' Keeps shared hydrology state and data types, and refreshes three kinds of layer through one
' pattern. LayerSurface, SurfaceMesh and GraphLayer each implement IRefreshable and IModelFactory:
' Refresh passes the value held in the layer's LayerContext to BuildModel, CreateWorkItem writes
' the resulting StepState back into that context and returns a WorkItem bound to the layer, and
' Execute runs at once on the calling thread. The surface and mesh items pack coordinate and index
' arrays into a one-part MeshBuffers through BuildBuffers, while the graph item snapshots the
' particle list. Module fields hold cache collections, lock objects, processing status and
' precipitation values.
Imports Numerics = System.Numerics

Public Module HydrologyData

    ''' <summary>
    ''' Equal to 2^30 bytes (1 GiB).
    ''' </summary>
    Public Const MaxBytes As Long = 1073741824L
    Private Const RetryLimit As Integer = 3
    Private Const WorkerLimit As Integer = 6
    Public ReadOnly InputNames As String()
    Public ReadOnly OutputNames As String()
    Public Const BedElevationLayerName As String = "Bed Elevation"
    Public ReadOnly SeriesNames As String()
    Public ReadOnly UnitNames As String()
    Public Const CumulativePrecipLabel As String = "Cumulative Precipitation Depth"
    Private ReadOnly CacheLock As Object
    ''' <summary>
    ''' Cache, CacheOrder and CacheNodes are all keyed by String. CacheNodes lets a key's
    ''' LinkedListNode be found by lookup, and a LinkedList removes or moves a known node in
    ''' constant time without walking the list.
    ''' </summary>
    Private ReadOnly Cache As Dictionary(Of String, CacheEntry)
    Private ReadOnly CacheOrder As LinkedList(Of String)
    Private ReadOnly CacheNodes As Dictionary(Of String, LinkedListNode(Of String))
    Private CacheSize As Long
    ''' <summary>
    ''' Created by its own initializer when the module is first used, so it is never Nothing.
    ''' </summary>
    Private ReadOnly StateLock As New Object
    Private IsProcessing As Boolean = False
    Private ProcessedCount As Integer = 0
    Private CurrentStatus As String = ""
    Private UiDispatcher As System.Windows.Threading.Dispatcher
    Private Refreshables As IRefreshable()
    ''' <summary>
    ''' ReadOnly fixes the list reference only; values can still be added to and cleared from the
    ''' list.
    ''' </summary>
    Private ReadOnly PrecipValues As New List(Of Double)
    Private PrecipTotal As Double = 0.0R
    Private PrecipInitialized As Boolean = False

    Public NotInheritable Class ProjectNode
        Public Project As ModelGroup
        Public TreeItem As TreeNode
        Public ReadOnly Refreshers As List(Of IRefreshable)

        Public ReadOnly Property Title As String

        Public ReadOnly Property Surface As LayerSurface
    End Class

    Partial Public NotInheritable Class LayerSurface
        Inherits SurfaceDefaults.TerrainLayer
        Implements IRefreshable, IModelFactory

        ''' <summary>
        ''' ReadOnly means the context object is fixed per surface, but its State and IsDirty fields
        ''' are rewritten by Refresh and CreateWorkItem.
        ''' </summary>
        Public ReadOnly Context As LayerContext
        Public ReadOnly Items As List(Of LayerItem)
        Public Selected As LayerItem
        Public Source As SurfaceDefaults.RenderStyle
        Public Title As String
        Public IsActive As Boolean
        Public Unit As String
        Friend Geometry As BufferedSource
        ''' <summary>
        ''' Xs, Ys and Elevations are read side by side by BuildBuffers, which takes its vertex
        ''' count from Xs. Ys and Elevations therefore need at least as many entries as Xs, and
        ''' Indices is passed through as the triangle index list.
        ''' </summary>
        Friend Xs As Single()
        Friend Ys As Single()
        Friend Palette As ShapeDocument
        Friend Count As Integer
        Friend Elevations As Double()
        Friend Depths As Double()
        Friend Indices As Integer()
        Friend Patches As List(Of MeshPatch)
        Friend Discharges As Double()
        Friend Velocities As Double()
        Friend Counts As Integer()
        Friend Alphas As Single()
        Friend Scales As Single()
        Friend Cells As CellData

        ''' <summary>
        ''' Rebuilds the surface at the value of its current state.
        ''' </summary>
        Public Sub Refresh() Implements IRefreshable.Refresh
            ' BuildModel takes the value from the current state, so a refresh rebuilds at the last
            ' value set rather than a new one. CreateWorkItem then replaces that state, and
            ' Execute packs the surface arrays into buffers straight away on this thread.
            CreateWorkItem(BuildModel(Context.State.Value, False)).Execute()
            ' Cleared only after Execute returns; if building the buffers throws, IsDirty keeps
            ' its previous value.
            Context.IsDirty = False
        End Sub

        ''' <summary>
        ''' The state carries Title as its name plus the passed value, and is valid only while Count
        ''' is above zero. For Count = 0, IsValid is False; IsFinal, Index, Location and Extent keep
        ''' their defaults.
        ''' </summary>
        Friend Function BuildModel(value As Double, reportSedimentData As Boolean) As StepState Implements IModelFactory.BuildModel
            Return New StepState With {.Name = Title, .Value = value, .IsValid = Count > 0}
        End Function

        ''' <summary>
        ''' The state is stored in the shared context before the work item exists, so the context
        ''' reflects it even if the item never runs. The item holds only a reference to this surface
        ''' and reads its arrays when executed, not now.
        ''' </summary>
        Friend Function CreateWorkItem(state As StepState) As WorkItem Implements IModelFactory.CreateWorkItem
            Context.State = state
            Return New LayerWorkItem With {.Surface = Me}
        End Function
    End Class

    Public NotInheritable Class LayerItem
        Public Id As String
        Public Name As String
        Public Record As ProjectNode2
        Public Node As TreeNode
        Public Surface As LayerSurface
        Public Style As SurfaceDefaults.RenderStyle
        Public MinValue As Double
        Public MaxValue As Double
        Public Offset As Double
        Public Scale As Double
        Public IsVisible As Boolean
        Friend Buffer As BufferedSource
        Friend Values As Single()
        Friend ReadOnly Key As String
    End Class

    Friend NotInheritable Class ChunkBuffer
        Public Width As Integer
        Public Height As Integer
        Public Depth As Integer
        Public Samples As Single()
        Public Offset As Integer
        Public Cells As CellData
        Public Weights As Single()
        Public Stride As Integer
        Public MinValue As Double
        Public MaxValue As Double
        Public Raw As Byte()
    End Class

    Partial Public NotInheritable Class SurfaceMesh
        Inherits ModelData2.ModelItem
        Implements IRefreshable, IModelFactory

        Public ReadOnly Context As LayerContext
        Public Opacity2 As Double
        Public Sides As Integer
        Public IsShown As Boolean
        Public Label As String
        Friend Outline As BufferedSource
        Friend Fill As BufferedSource
        Friend Segments As Integer
        ''' <summary>
        ''' Xs, Ys and Heights are Double arrays that BuildBuffers narrows to Single; Ys and Heights
        ''' need at least the length of Xs, since the vertex count comes from Xs.
        ''' </summary>
        Friend Xs As Double()
        Friend Ys As Double()
        Friend Indices As Integer()
        Friend Normals As Single()
        Friend Tangents As Single()
        Friend Weights As Single()
        Friend Patches As List(Of MeshPatch)
        Friend Heights As Double()
        Friend Offsets As Double()
        Friend Counts As Integer()
        Friend Alphas As Single()
        Friend Scales As Single()
        Friend MinValue As Double
        Friend MaxValue As Double
        Friend Header As ChunkHeader

        ''' <summary>
        ''' Rebuilds the mesh at the value of its current state.
        ''' </summary>
        Public Sub Refresh() Implements IRefreshable.Refresh
            ' Same order as LayerSurface.Refresh: reuse the stored value, replace the state, then
            ' build the mesh's buffers on this thread.
            CreateWorkItem(BuildModel(Context.State.Value, False)).Execute()
            Context.IsDirty = False
        End Sub

        Friend Function BuildModel(value As Double, reportSedimentData As Boolean) As StepState Implements IModelFactory.BuildModel
            ' Validity depends only on Xs being present, not on its length, so an empty Xs array
            ' still counts as valid.
            Return New StepState With {.Name = Label, .Value = value, .IsValid = Xs IsNot Nothing}
        End Function

        ''' <summary>
        ''' Writes the state into the shared context before handing back a work item that reads this
        ''' mesh's arrays at Execute time.
        ''' </summary>
        Friend Function CreateWorkItem(state As StepState) As WorkItem Implements IModelFactory.CreateWorkItem
            Context.State = state
            Return New SurfaceWorkItem With {.Mesh = Me}
        End Function
    End Class

    Friend NotInheritable Class ChunkHeader
        Public IsCompressed As Boolean
        Public Payload As Byte()
        Public Length As Integer
        Public Version As Byte
    End Class

    ''' <summary>
    ''' Each subclass here does its work synchronously inside Execute and keeps its result on the
    ''' item itself.
    ''' </summary>
    Friend MustInherit Class WorkItem
        Public MustOverride Sub Execute()
    End Class

    ''' <summary>
    ''' None has value 0, the default for an unset FlowKind field.
    ''' </summary>
    Public Enum FlowKind
        None
        Water
        Bed
        Rain
    End Enum

    Friend NotInheritable Class CellData
        Public IsActive As Boolean
        Public IsBoundary As Boolean
        Public Mode As Byte
        Public Kind As Byte
        Public Rank As Byte
        Public Codes As Byte()
        Public Depth As Double
        Public Velocity As Double
        Public IsWet As Boolean
        Public IsDry As Boolean
        Public Phase As Byte
        Public Layer As Byte
        Public Zone As Byte
        Public Classes As Byte()
        Public Pressure As Double
        Public Head As Double
        Public IsMarked As Boolean
        Public Tier As Byte
        Public IsSaturated As Boolean
        Public Infiltration As Double
        Public Evaporation As Double
        Public Inflow As Double
        Public Outflow As Double
    End Class

    Public NotInheritable Class LayerSettings
        Public Project As ModelGroup
        Public Record As ProjectNode2
        Public Title As String
        Public Description As String
        Public Palette As ShapeDocument
        Public Outline As BufferedSource
        Public Fill As BufferedSource
        Public Mode As ModelData2.RenderMode
        Public Name As String
        Public Format As String
        Public IsEnabled As Boolean
        Public Values As Double()
        Public Colors As ShapeDocument
        Public Style As IRasterProcessor
        Public IsSmooth As Boolean
        Public Pattern As String
        Public Minimum As Double
        Public Maximum As Double
        Public Precision As Integer
        Public Shading As ModelData2.ModelAppearance
        Public Swatches As System.Drawing.Color()
    End Class

    Public NotInheritable Class LayerSummary
        Public Project As ModelGroup
        Public Record As ProjectNode2
        Public Name As String
        Public Outline As ModelElement
        Public Fill As BufferedSource
        Public Palette As ShapeDocument
        Public IsReady As Boolean
        Public Values As Double()
        Public Colors As ShapeDocument
        Public Style As IRasterProcessor
        Public IsEnabled As Boolean
        Public Summary As String
    End Class

    Friend Structure Extent
        Public MinX As Double
        Public MinY As Double
        Public MinZ As Double
        Public MaxX As Double
        Public MaxY As Double
    End Structure

    Partial Private NotInheritable Class SurfaceWorkItem
        Inherits WorkItem

        Public Mesh As SurfaceMesh
        ''' <summary>
        ''' Nothing until Execute runs; each Execute replaces it with freshly built buffers.
        ''' </summary>
        Public Buffers As MeshBuffers
        Public Textures As HelixToolkit.SharpDX.TextureModel()

        ''' <summary>
        ''' Fills Buffers with one part holding the mesh's vertices and triangles.
        ''' </summary>
        Public Overrides Sub Execute()
            Buffers = BuildBuffers(Mesh.Xs, Mesh.Ys, Mesh.Heights, Mesh.Indices)
        End Sub
    End Class

    Partial Private NotInheritable Class GraphWorkItem
        Inherits WorkItem

        Public Graph As GraphLayer
        Public Entries As List(Of RainSimulation.RainDrop.Particle)

        ''' <summary>
        ''' Takes a copy of the graph's particles, so the graph can go on changing its own list.
        ''' </summary>
        Public Overrides Sub Execute()
            ' The new list holds the same elements as Particles at this moment, so later additions
            ' or removals on the graph's list do not reach Entries. A Nothing Particles makes the
            ' List constructor throw ArgumentNullException.
            Entries = New List(Of RainSimulation.RainDrop.Particle)(Graph.Particles)
        End Sub
    End Class

    ''' <summary>
    ''' One buffer part from vertex coordinates and triangle indices; 12 bytes a vertex, 4 an index.
    ''' </summary>
    Private Function BuildBuffers(xs As IList, ys As IList, zs As IList, triangles As Integer()) As MeshBuffers
        ' Sized from xs.Count, so xs sets the vertex count; for an empty xs this declares
        ' positions(-1), which is a zero-length array.
        Dim positions(xs.Count - 1) As Numerics.Vector3
        For i = 0 To positions.Length - 1
            ' Elements come back from IList as Object, and CSng converts each to Single, narrowing
            ' Double values; ys or zs shorter than xs makes the index fail.
            positions(i) = New Numerics.Vector3(CSng(xs(i)), CSng(ys(i)), CSng(zs(i)))
        Next
        ' Each Vector3 is three 4-byte Singles, so 12 bytes a vertex, and each Integer index takes
        ' 4 bytes. For example, 100 vertices and 150 indices give 100 × 12 + 150 × 4 = 1,800. The
        ' L suffixes keep the products in Long. Only Positions and Triangles get a part; the other
        ' arrays stay Nothing.
        Return New MeshBuffers With {.Positions = {positions}, .Triangles = {triangles}, .ByteCount = positions.Length * 12L + triangles.Length * 4L}
    End Function

    ''' <summary>
    ''' Each field is a jagged array whose outer index is a part; BuildBuffers fills exactly one
    ''' part of Positions and of Triangles.
    ''' </summary>
    Friend NotInheritable Class MeshBuffers
        Public Positions As Numerics.Vector3()()
        Public Normals As Numerics.Vector3()()
        Public Triangles As Integer()()
        Public Uvs As Numerics.Vector2()()
        Public Weights As Single()()
        Public Alphas As Single()()
        Public ByteCount As Long
    End Class

    Public Interface IRefreshable
        Sub Refresh()
    End Interface

    Friend NotInheritable Class MeshPatch
        Public Source As TerrainConstants.TerrainMeshData
        Public Indices As Integer()
        Public Uvs As Numerics.Vector2()
        Public Offset As Integer
        Public Count As Integer
        Public Start As Integer
        ''' <summary>
        ''' End is bracketed because it is a Visual Basic keyword.
        ''' </summary>
        Public [End] As Integer
        Public Weights As Single()
        Public Groups As Integer()
    End Class

    ''' <summary>
    ''' As a Structure, assigning it to LayerContext.State stores a copy. The Extent field names its
    ''' type with the module prefix so the type is not taken for the field of the same name.
    ''' </summary>
    Friend Structure StepState
        Public Name As String
        Public IsValid As Boolean
        Public IsFinal As Boolean
        Public Index As Integer
        Public Value As Double
        Public Location As TerrainConstants.Coordinate3D
        Public Extent As HydrologyData.Extent
    End Structure

    Public NotInheritable Class ProjectLayer
        Public Project As ModelGroup
        Public Record As ProjectNode2
        Public Records As List(Of ProjectNode2)
        Public Palette As ShapeDocument
        Public Outline As BufferedSource
        Public Outlines As List(Of BufferedSource)
        Public Values As Double()
        Public Colors As ShapeDocument
        Public Style As IRasterProcessor
        Public IsEnabled As Boolean
        Public Title As String
        Public Description As String
        Public Notes As String
    End Class

    Partial Private NotInheritable Class LayerWorkItem
        Inherits WorkItem

        Public Surface As LayerSurface
        Public Buffers As MeshBuffers
        Public Textures As HelixToolkit.SharpDX.TextureModel()

        ''' <summary>
        ''' Fills Buffers with one part holding the surface's vertices and triangles.
        ''' </summary>
        Public Overrides Sub Execute()
            Buffers = BuildBuffers(Surface.Xs, Surface.Ys, Surface.Elevations, Surface.Indices)
        End Sub
    End Class

    Private NotInheritable Class TextureBuffer
        Public Width As Integer
        Public Height As Integer
        Public Stride As Integer
        Public Channels As Integer
        Public Pixels As Single()
    End Class

    Private NotInheritable Class CacheEntry
        Public Value As Object
        Public Size As Long
    End Class

    ''' <summary>
    ''' Refresh in each of the three layer classes calls CreateWorkItem on the result of BuildModel,
    ''' so the state from BuildModel is what ends up in the layer's context.
    ''' </summary>
    Friend Interface IModelFactory
        Function BuildModel(value As Double, reportSedimentData As Boolean) As StepState
        Function CreateWorkItem(state As StepState) As WorkItem
    End Interface

    Public NotInheritable Class LayerContext
        Public Owner As ProjectNode
        Public Record As ProjectNode2
        Public TreeItem As TreeNode
        Public Values As Double()
        Public IsVisible As Boolean
        Public IsDirty As Boolean
        Public IsHidden As Boolean
        Friend ReadOnly Lock As Object
        ''' <summary>
        ''' Written by CreateWorkItem and read back by Refresh as the value to rebuild at; being a
        ''' Structure, it is replaced as a whole copy.
        ''' </summary>
        Friend State As StepState
        Friend Status As String
        Friend IsBusy As Boolean
        Friend ReadOnly Key As String
    End Class

    Partial Public NotInheritable Class GraphLayer
        Inherits RainSimulation.RainDrop
        Implements IRefreshable, IModelFactory

        Public ReadOnly Context As LayerContext
        Public Title As String
        Public IsVisible As Boolean
        Friend Outline As ModelElement
        Friend Fill As BufferedSource
        Friend Width As Integer
        Friend Height2 As Integer
        Friend Indices As Integer()

        ''' <summary>
        ''' Takes a fresh copy of the particles at the value of the current state.
        ''' </summary>
        Public Sub Refresh() Implements IRefreshable.Refresh
            ' Same order as the other layers: reuse the stored value, replace the state, then
            ' snapshot the particles on this thread.
            CreateWorkItem(BuildModel(Context.State.Value, False)).Execute()
            Context.IsDirty = False
        End Sub

        Friend Function BuildModel(value As Double, reportSedimentData As Boolean) As StepState Implements IModelFactory.BuildModel
            ' Valid whenever Particles is not Nothing, so an empty particle list still counts as
            ' valid.
            Return New StepState With {.Name = Title, .Value = value, .IsValid = Particles IsNot Nothing}
        End Function

        Friend Function CreateWorkItem(state As StepState) As WorkItem Implements IModelFactory.CreateWorkItem
            ' The work item reads Particles only when Execute runs, so it copies whatever the list
            ' holds at that time.
            Context.State = state
            Return New GraphWorkItem With {.Graph = Me}
        End Function
    End Class

End Module
