''' <summary>
''' Gathers the data types for drawing MapWinGIS shapefile layers as HelixToolkit SharpDX geometry:
''' per-layer render options, polygon parts with coordinate arrays, geometry buffers and cached
''' meshes. ShapeLayer derives from SceneEditorForm.SceneLayer and overrides its Element property.
''' </summary>
Public Module TerrainDrawing

    ''' <summary>
    ''' Module fields are shared, so one copy of this value serves every caller in the application.
    ''' </summary>
    Private _defaultOptions As RenderOptions

    ''' <summary>
    ''' RenderOptions is a structure, so reading this property returns a copy, and changing fields
    ''' on that copy leaves the stored settings unchanged.
    ''' </summary>
    Public ReadOnly Property Settings As RenderOptions

    Public Class ShapeLayer
        Inherits SceneEditorForm.SceneLayer

        Public SourceShapefile As MapWinGIS.Shapefile
        Public Model As HelixToolkit.Wpf.SharpDX.MeshGeometryModel3D
        Public Options As RenderOptions
        ''' <summary>
        ''' An enum field starts at 0, so a layer that never sets this uses VertexZ.
        ''' </summary>
        Public HeightSource As HeightMode
        Public IsLoaded As Boolean
        Public LayerName As String

        Public Overrides ReadOnly Property Element As HelixToolkit.Wpf.SharpDX.Element3D

    End Class

    ''' <summary>
    ''' This is a value type, so each assignment copies all five fields.
    ''' </summary>
    Private Structure ExtentBounds
        Public MinX As Double
        Public MinY As Double
        Public MaxX As Double
        Public MaxY As Double
        ''' <summary>
        ''' The name needs brackets because Step is a reserved word in Visual Basic.
        ''' </summary>
        Public [Step] As Double
    End Structure

    Private NotInheritable Class MeshCache
        Public Mesh As HelixToolkit.SharpDX.MeshGeometry3D
        Public OffsetX As Double
        Public OffsetY As Double
        Public Height As Double
        Public Scale As Double
        Public Index As Integer
    End Class

    Private NotInheritable Class ClipBucket
        Public Parts As List(Of ShapePart)
        Public Tolerance As Double
    End Class

    ''' <summary>
    ''' A default instance has every flag False and every number 0, so Opacity starts at 0 and
    ''' EdgeColor starts as Color.Empty until they are set.
    ''' </summary>
    Public Structure RenderOptions
        Public ShowSurface As Boolean
        Public ShowEdges As Boolean
        Public EdgeColor As System.Drawing.Color
        Public Priority As Integer
        Public ShowLabels As Boolean
        Public Smooth As Boolean
        Public Opacity As Single
        Public OffsetZ As Single
        Public MinHeight As Single
        Public MaxHeight As Single
    End Structure

    ''' <summary>
    ''' None of these lists has an initializer, so each stays Nothing until it is assigned.
    ''' </summary>
    Private Class GeometryBuffers
        Public Vertices As List(Of System.Numerics.Vector3)
        Public Normals As List(Of System.Numerics.Vector3)
        Public Heights As List(Of Double)
        Public Indices As List(Of Integer)
        Public Distances As List(Of Double)
    End Class

    Public NotInheritable Class LayerState
        Public Name As String
        Public Style As ShapeDocument
        Public Processor As IRasterProcessor
        Private _initialized As Boolean
        Public CellSize As Double
        Private _sourceDocument As ShapeDocument
        Private _sourcePath As String
        Private _stitcher As GridStitcher
        Private _layerKey As String
        Private _fieldName As String
        Private _busy As Boolean
        Private ReadOnly _syncRoot As Object
    End Class

    ''' <summary>
    ''' The explicit Integer values let each mode be stored or compared as a plain number, with 0 as
    ''' the default.
    ''' </summary>
    Public Enum HeightMode As Integer
        VertexZ = 0
        HeightField = 1
        ClampToDEM = 2
        AbsoluteField = 3
    End Enum

    Public Class ShapePart
        Public XValues() As Double
        Public YValues() As Double
        Public ZValues() As Double
        Public Area As Double
        Public StartIndex As Integer
        Public PointCount As Integer
        ''' <summary>
        ''' This field defaults to False, so a part counts as an outer ring unless it is marked
        ''' otherwise.
        ''' </summary>
        Public IsHole As Boolean
    End Class

End Module
