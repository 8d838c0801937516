' Holds the scene editor's model data. ModelItem is a scene layer whose scene element is its
' HelixToolkit group model. ModelAppearance bundles colour, texture and lighting settings.
' ModelRecord gathers a record's documents, processors, raster arrays and display state, and it
' works out readiness, file name and ratio from those objects on every read. RenderMode decides
' which of two fallback values the ratio uses, and the module exposes one read-only default
' appearance.
Imports System.Data.Common
Imports System.Security.Cryptography

Public Module ModelData2
    Private _defaultAppearance As ModelAppearance
    ''' <summary>
    ''' ModelAppearance is a structure, so each read returns a copy. Setting fields on the result
    ''' leaves the stored default unchanged.
    ''' </summary>
    Public ReadOnly Property DefaultAppearance As ModelAppearance
        Get
            Return _defaultAppearance
        End Get
    End Property

    Public Class ModelItem
        Inherits SceneEditorForm.SceneLayer

        Public _name As String

        Public _weight As Double
        Public _mesh As HelixToolkit.Wpf.SharpDX.MeshGeometryModel3D
        Public _appearance As ModelAppearance
        Public _width As Double
        Public _height As Double
        Public _depth As Double
        Public _offset As Double
        Public _label As String
        Public _index As Integer
        Public _mode As RenderMode
        Public _source As String
        Public _path As String
        Public _tag As String
        Public _minimum As Double
        Public _maximum As Double
        Public _step As Double
        Public _rows As Integer
        Public _columns As Integer

        Public _bounds As TerrainConstants.ShadingMode
        Public _points As List(Of TerrainConstants.TerrainMeshData)


        Public _group As HelixToolkit.Wpf.SharpDX.GroupModel3D
        Public _palette As LayerInfo
        Public _description As String
        Public _start As Double
        Public _end As Double

        ''' <summary>
        ''' The layer's scene element is its group model, so it stays Nothing until _group is
        ''' assigned.
        ''' </summary>
        Public Overrides ReadOnly Property Element() As HelixToolkit.Wpf.SharpDX.Element3D
            Get
                Return _group
            End Get
        End Property
    End Class
    Public Structure ModelAppearance
        Public IsEnabled As Boolean
        Public UsePhong As Boolean
        Public SingleColor As Color
        Public TextureIndex As Integer
        Public UseTexture As Boolean
        Public ReverseColors As Boolean
        Public Brightness As Single
        Public Transparency As Single
        Public Specular As Single
        Public Diffuse As Single
    End Structure

    ''' <summary>
    ''' Ratio tests only for Surface, so Depth and Texture both take the BaseValue path.
    ''' </summary>
    Public Enum RenderMode
        Depth = 0
        Surface = 1
        Texture = 2
    End Enum

    Public NotInheritable Class ModelRecord
        Public Id As Integer
        Public Name As String
        Public Title As String
        Public Options As SurfaceDefaults.EstimateOptions
        Public PrimaryBuffer As ShapeDocument
        Public Processor As IRasterProcessor
        Public Unit As String
        Public BaseValue As Double
        Public SurfaceValue As Integer
        Public Description As String
        Public Group As ModelGroup


        Public TextureName As String
        Public Mode As RenderMode
        Public Document As ShapeDocument
        Public ActiveProcessor As IRasterProcessor


        Public Values As Double()
        Friend _depthData As Double()
        Friend _vertexData As Single()
        Friend _normalData As Single()

        Public Key As String
        Public IsLoaded As Boolean
        Public Opacity As Double
        Public Layer As Integer
        Public SourceName As String


        Public Extension As String
        Public Palette As LayerInfo
        Public Transform As IPointConverter
        Public Comment As String

        Public Appearance As ModelAppearance
        Public Colors As Color()
        ''' <summary>
        ''' Reads Kind straight from Options on each call, so it follows any later change to
        ''' Options.
        ''' </summary>
        Public ReadOnly Property Statistics() As SurfaceDefaults.SurfaceKind
            Get
                Return Options.Kind
            End Get
        End Property

        ''' <summary>
        ''' True only when Palette is the very same object as Document.adip, compared by reference
        ''' and not by contents. Document must be set, and when both are Nothing the result is also
        ''' True.
        ''' </summary>
        Public ReadOnly Property IsReady() As Boolean
            Get
                Return Palette Is Document.adip
            End Get
        End Property

        ''' <summary>
        ''' Nothing when ActiveProcessor.adiu is Nothing. ActiveProcessor itself must be set.
        ''' </summary>
        Public ReadOnly Property FileName() As String
            Get
                Return If(ActiveProcessor.adiu IsNot Nothing, ActiveProcessor.adiu.FileName, Nothing)
            End Get
        End Property

        ''' <summary>
        ''' Tries three sources in order. First ActiveProcessor.adiu, then PrimaryBuffer.adip.adiu,
        ''' each asked through ade with True in Surface mode and False otherwise. Last, it falls
        ''' back to SurfaceValue in Surface mode or BaseValue otherwise. For example, with both
        ''' lookups Nothing, Mode Texture and BaseValue 2.5, Ratio is 2.5.
        ''' </summary>
        Public ReadOnly Property Ratio() As Double
            Get
                Return If(ActiveProcessor.adiu IsNot Nothing, ActiveProcessor.adiu.ade(Mode = RenderMode.Surface), _
                      If(PrimaryBuffer.adip IsNot Nothing, PrimaryBuffer.adip.adiu.ade(Mode = RenderMode.Surface), _
                         If(Mode = RenderMode.Surface, SurfaceValue, BaseValue)))
            End Get
        End Property
    End Class


End Module
