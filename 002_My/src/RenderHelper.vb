' Gathers shared rendering state and the providers that supply a weight function for it. Each
' provider implements IRenderProvider: GetWeight casts the converter to IValueBlender and returns
' its Blend method, and Reset clears whatever that provider caches. MaterialProvider and
' FileMaterialProvider also Resolve a converter from Shared fields, writing a message when they
' cannot supply one. Module fields hold bounds, scales, camera coordinates, timing and job state
' visible to all code in the module.
Imports System.Windows.Media.Media3D
Imports System.Windows.Threading
Imports HelixToolkit.Wpf.SharpDX

Public Module RenderHelper
    ''' <summary>
    ''' Typed as DataProvider, so it can hold either a MaterialProvider or a FileMaterialProvider.
    ''' </summary>
    Private _currentMaterial As DataProvider
    Private _renderProvider As IRenderProvider
    Private _pointConverter As IPointConverter
    Private _plotStyle As PlotStyle
    ''' <summary>
    ''' Same delegate type that IRenderProvider.GetWeight returns, so a provider's result can be
    ''' stored here directly.
    ''' </summary>
    Private _weightFunction As Func(Of Double, Double, Double)
    Private ReadOnly _sampler As Sampler
    Private ReadOnly _samples As List(Of ElevationSample)
    Private _timer As DispatcherTimer
    Private Const MinFactor As Double = 0.15
    Private Const MaxFactor As Double = 0.35
    Private Const StepCount As Integer = 4
    Private ReadOnly _levels As Double()
    Private _lineModels As LineGeometryModel3D()
    Private Const SegmentCount As Integer = 32
    Private ReadOnly _lineBatches As List(Of LineBatch)
    Private _minX As Double
    Private _maxX As Double
    Private _minY As Double
    Private _maxY As Double
    Private _minZ As Double
    Private _maxZ As Double
    Private _scaleX As Double
    Private _scaleY As Double
    Private _scaleZ As Double
    Private _offset As Double
    Private _interval As Double
    Private _isBusy As Boolean
    Private _statusText As String
    Private _progress As Double
    Private _isPaused As Boolean
    Private _viewX As Double
    Private _viewY As Double
    Private _viewZ As Double
    Private _lookX As Double
    Private _lookY As Double
    Private _lookZ As Double
    Private _needsUpdate As Boolean
    Private _isCancelled As Boolean
    Private _isInitialized As Boolean
    Private _elapsed As Double
    Private _renderTask As Task
    Private ReadOnly _styles As Dictionary(Of String, PlotStyle)
    Private ReadOnly _stopwatch As Stopwatch
    Private _lastTime As Double
    Private _isLogging As Boolean
    Public LogFilePath As String
    Private Const MaxPoints As Integer = 20000
    Private _pointSpacing As Double
    Private Const GridSize As Integer = 40
    Private Const Dpi As Integer = 96
    Private Const DefaultDistance As Double = 10.0
    Private Const Tolerance As Double = 0.2
    Private _currentJob As RenderJob
    Private _pendingJob As RenderJob
    Private _lastMessage As String
    Private _lastValue As Double
    Private ReadOnly _random As Random

    ''' <summary>
    ''' UpdatedHandler takes no parameters, so subscribers must read module state themselves after
    ''' the event.
    ''' </summary>
    Public Event Updated As UpdatedHandler

    ''' <summary>
    ''' Unlike the two providers below, it inherits ModelProvider rather than DataProvider and
    ''' declares no Resolve.
    ''' </summary>
    Public NotInheritable Class DefaultProvider
        Inherits ModelProvider
        Implements IRenderProvider

        ''' <summary>
        ''' The weight is the blend of the converter, which also blends values.
        ''' </summary>
        Public Function GetWeight(converter As IPointConverter) As Func(Of Double, Double, Double) Implements IRenderProvider.GetWeight
            ' DirectCast throws InvalidCastException if the converter does not implement
            ' IValueBlender; the delegate stays bound to that converter instance.
            Return AddressOf DirectCast(converter, IValueBlender).Blend
        End Function

        ''' <summary>
        ''' Holds no cached state, so there is nothing to reset.
        ''' </summary>
        Public Sub Reset() Implements IRenderProvider.Reset
        End Sub
    End Class

    Public NotInheritable Class MaterialProvider
        Inherits DataProvider
        Implements IRenderProvider
        ''' <summary>
        ''' _sourceShader supplies DisplayName and _sourceLayout supplies Key.
        ''' </summary>
        Public ReadOnly _sourceShader As ModelData2.ModelItem
        Public ReadOnly _sourceLayout As LayerInfo
        ''' <summary>
        ''' Shared fields hold one value for every MaterialProvider, not one per instance.
        ''' </summary>
        Private Shared _cachedItem As ModelData2.ModelItem
        Private Shared _integrator As Integrator

        Public Overrides ReadOnly Property DisplayName As String
            Get
                Return _sourceShader._name
            End Get
        End Property

        Public Overrides ReadOnly Property Key As String
            Get
                Return _sourceLayout._name
            End Get
        End Property

        ''' <summary>
        ''' The shared integrator is the converter.
        ''' </summary>
        Public Overrides Function Resolve(ByRef message As String) As IPointConverter
            ' On success message is left as the caller passed it; it is written only when Nothing
            ' is returned.
            If _integrator Is Nothing Then message = DisplayName & ": no integrator"
            Return _integrator
        End Function

        Public Function GetWeight(converter As IPointConverter) As Func(Of Double, Double, Double) Implements IRenderProvider.GetWeight
            Return AddressOf DirectCast(converter, IValueBlender).Blend
        End Function

        Public Sub Reset() Implements IRenderProvider.Reset
            ' Clears the cache for all instances because the field is Shared; _integrator is kept.
            _cachedItem = Nothing
        End Sub
    End Class

    Public NotInheritable Class FileMaterialProvider
        Inherits DataProvider
        Implements IRenderProvider
        Public ReadOnly _sourceDocument As SurfaceDefaults.TerrainLayer
        Public ReadOnly _flowMethod As FlowMethod
        Public ReadOnly _sourceName As String
        Public ReadOnly _sourcePath As String
        ''' <summary>
        ''' _resource belongs to each instance, while _lastKey and _converter are Shared, so one
        ''' loaded converter serves whichever instance has the matching path.
        ''' </summary>
        Private _resource As System.IDisposable
        Private Shared _lastKey As String
        Private Shared _converter As IPointConverter

        Public Overrides ReadOnly Property DisplayName As String
            Get
                Return _sourceName
            End Get
        End Property

        Public Overrides ReadOnly Property Key As String
            Get
                ' Using the path as Key means two instances with the same path resolve to the same
                ' shared converter.
                Return _sourcePath
            End Get
        End Property

        ''' <summary>
        ''' The shared converter serves only the file it was made for.
        ''' </summary>
        Public Overrides Function Resolve(ByRef message As String) As IPointConverter
            ' Example: after a load for path a, an instance for a gets _converter, while one for b
            ' gets message "b: not loaded" and Nothing.
            If _lastKey = Key Then Return _converter
            message = _sourcePath & ": not loaded"
            Return Nothing
        End Function

        Public Function GetWeight(converter As IPointConverter) As Func(Of Double, Double, Double) Implements IRenderProvider.GetWeight
            Return AddressOf DirectCast(converter, IValueBlender).Blend
        End Function

        ''' <summary>
        ''' Releases the resource and forgets the shared converter.
        ''' </summary>
        Public Sub Reset() Implements IRenderProvider.Reset
            _resource?.Dispose()
            _resource = Nothing
            ' Clearing the shared key makes Resolve fail for every instance until a key is stored
            ' again.
            _lastKey = Nothing
            _converter = Nothing
        End Sub
    End Class

    Private NotInheritable Class RenderJob
        Public _material As RenderSettings
        Public _position As TerrainConstants.Coordinate3D
        Public _index As Integer
        Public _count As Integer
        Public _xValues As Double()
        Public _yValues As Double()
        Public _zValues As Double()
        Public _flags As Boolean()
        Public _current As Integer
        Public ReadOnly _indices As List(Of Integer)
        Public _total As Integer
    End Class

    ''' <summary>
    ''' Being a class, a RenderSettings referenced by a RenderJob is shared by reference, so edits
    ''' show in every holder.
    ''' </summary>
    Private NotInheritable Class RenderSettings
        Public _name As String
        Public _origin As Point3D
        Public _direction As Vector3D
        Public _normal As Vector3D
        Public _up As Vector3D
        Public _near As Double
        Public _far As Double
        Public _enabled As Boolean
        Public _brightness As Double
        Public _shininess As Double
    End Class

    Private NotInheritable Class LineBatch
        Public _vertices As System.Numerics.Vector3()
        Public _vertexCount As Integer
    End Class

    Public Delegate Sub UpdatedHandler()

    ''' <summary>
    ''' Contract for the providers above: supply a two-argument weight function for a converter, and
    ''' drop cached state on Reset.
    ''' </summary>
    Public Interface IRenderProvider
        Function GetWeight(converter As IPointConverter) As Func(Of Double, Double, Double)
        Sub Reset()
    End Interface
End Module
