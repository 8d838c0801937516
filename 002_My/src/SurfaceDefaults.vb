''' <summary>
''' Gathers shared types for rendering terrain surfaces: a scene layer class that holds mesh,
''' material, texture and grid metadata, a render style, estimate options, a color ramp and a
''' surface kind enumeration. The default style is a read-only property over a private field, so
''' unless that field is assigned it yields a RenderStyle with every member at its default.
''' TerrainLayer hands its mesh model to the scene as its element and counts as loaded once that
''' model is set.
''' </summary>
Public Module SurfaceDefaults
    Private defaultStyleValue As RenderStyle
    Public ReadOnly Property DefaultStyle() As RenderStyle
        Get
            Return defaultStyleValue
        End Get
    End Property

    ''' <summary>
    ''' Subclass of the scene layer whose loaded state and scene element both depend only on
    ''' MeshModel.
    ''' </summary>
    Public Class TerrainLayer
        Inherits SceneEditorForm.SceneLayer

        '''------------------Entity----------------------
        Public Name As String = Nothing
        ''' <summary>
        ''' Assigning Nothing to a Double gives 0, so Scale starts at zero rather than an unset
        ''' marker.
        ''' </summary>
        Public Scale As Double = Nothing
        '''----------------------------------------------

        '''----------------Visualization-----------------
        Public MeshModel As HelixToolkit.Wpf.SharpDX.MeshGeometryModel3D
        Public Style As RenderStyle
        Public MaterialName As String = Nothing
        Public MaterialFile As String = Nothing

        '''----------------------------------------------

        '''-----------------Spatial Data-----------------
        ' Texture of the 3D model
        Public Texture As HelixToolkit.SharpDX.TextureModel
        Public SourceFile As String = Nothing
        Public TextureFile As String = Nothing
        ''' <summary>
        ''' Friend, so only code in the same assembly can read or replace the mesh geometry.
        ''' </summary>
        Friend Geometry As HelixToolkit.SharpDX.MeshGeometry3D

        '-----------------Geometric Properites------------------
        ''Geoemtric Properites
        Public Shading As TerrainConstants.ShadingMode
        Public MinElevation As Double
        Public MaxElevation As Double
        Public CellSize As Double
        Public Rows As Integer
        Public Columns As Integer
        Public NoDataValue As Double
        Public MeshData As List(Of TerrainConstants.TerrainMeshData)

        '''----------------------------------------------

        Public GroupModel As HelixToolkit.Wpf.SharpDX.GroupModel3D

        Public ListItemKey As String = Nothing
        Public Tile As PointCloudLoader.LoadedTile

        ''' <summary>
        ''' Checks only MeshModel; geometry, texture and group model may still be Nothing when this
        ''' returns True.
        ''' </summary>
        Public ReadOnly Property IsLoaded() As Boolean
            Get
                If MeshModel Is Nothing Then Return False
                Return True
            End Get
        End Property

        ''' <summary>
        ''' Returns MeshModel as is, so the scene gets Nothing before loading and never receives
        ''' GroupModel through this property.
        ''' </summary>
        Public Overrides ReadOnly Property Element() As HelixToolkit.Wpf.SharpDX.Element3D
            Get
                Return MeshModel
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Values start at 1, so a field of this type left at its default of 0, such as a fresh
    ''' EstimateOptions.Kind, matches no named member.
    ''' </summary>
    Public Enum SurfaceKind
        Raster = 1
        Tin = 2
        GridTin = 3
    End Enum

    ''' <summary>
    ''' Value type, so assigning it to TerrainLayer.Style or ColorRamp.Style copies every member,
    ''' and later edits to the copy leave the source unchanged.
    ''' </summary>
    Public Structure RenderStyle
        Public UseTexture As Boolean
        Public UseHistogram As Boolean
        Public Color As System.Drawing.Color
        Public Transparency As Integer
        Public UseHillshade As Boolean
        Public UsePhong As Boolean
        Public Ambient As Single
        Public Diffuse As Single
        Public SpecularPower As Single
        Public Shininess As Single
        Public Reverse As Boolean
    End Structure


    Public NotInheritable Class EstimateOptions

        Public Kind As SurfaceKind
        Public Title As String
        Public Width As Integer
        Public Height As Integer
        Public CellSize As Double
        Public MinValue As Double

        Public MaxValue As Double
        Public Tolerance As Double
        Public Offset As Double

        Public Projection As ShapeDocument
        Public PointCount As Long
        Public TriangleCount As Long
        Public Volume As Double

        Public Units As GridStitcher
        Public UseSmoothing As Boolean

        Public Area, Elevation, SlopeLimit As Double

        Public Weight As Double
        Public Bias As Double
        Public CellCount As Long

        Public Depth, Radius As Double
        Public IsClipped As Boolean

    End Class

    ''' <summary>
    ''' Copying this structure copies Style by value, but both copies share one Colors array.
    ''' </summary>
    Public Structure ColorRamp
        Public Style As RenderStyle
        Public Colors() As System.Drawing.Color
        Public Minimum As Double
        Public Maximum As Double
        Public Mean As Double
        Public StdDev As Double
    End Structure

    ''' <summary>
    ''' IsValid defaults to False, so a new Extent reads as invalid until code sets it.
    ''' </summary>
    Private Structure Extent
        Public MinX, MinY, MaxX, MaxY As Double
        Public IsValid As Boolean
    End Structure

    Private Const DefaultBlockSize As Double = 32
    Private Const DefaultMargin As Double = 25
    Private Const DefaultRowHeight As Double = 48
    Private Const DefaultIconSize As Double = 24
    ''' <summary>
    ''' The only public constant here; the four above are private to the module.
    ''' </summary>
    Public Const Epsilon As Double = 0.001

End Module
