''' <summary>
''' Declares shared state for a rain effect: a list of rain-drop scene layers, each with particles,
''' line geometry, a random source and terrain data, plus scene settings and a timer.
''' </summary>
Public Module RainSimulation
    Public Const LowDetailLimit As Integer = 300000
    Public Const HighDetailLimit As Integer = 400000

    Public _drops As List(Of RainDrop)

    Public Class RainDrop
        Inherits SceneEditorForm.SceneLayer

        ''' <summary>
        ''' Particle is a value type, so changing one inside Particles means copying it out, editing
        ''' the copy and assigning it back to the same index.
        ''' </summary>
        Public Structure Particle
            Public Position As Numerics.Vector3

            Public Velocity As Single

            Public Length As Single

            Public Alpha As Single

            Public Life As Single
        End Structure

        Public Name As String

        Public Particles As List(Of Particle)

        Public Geometry As HelixToolkit.SharpDX.LineGeometry3D

        Public Model As HelixToolkit.Wpf.SharpDX.LineGeometryModel3D

        Public _random As Random

        Public Terrain As TerrainData

        Public Values As Single()

        Public Description As String

        ''' <summary>
        ''' Overriding the base layer's Element lets this drop layer supply its own 3D element
        ''' wherever a SceneLayer is expected.
        ''' </summary>
        Public Overrides ReadOnly Property Element As HelixToolkit.Wpf.SharpDX.Element3D
    End Class


    Public NotInheritable Class TerrainData

        Public Times As Double()

        Public Rates As Double()

        Public X As Single()

        Public Y As Single()

        Public Z As Single()

        Public Depth As Single()

        Public Intensity As Single()

        Public StartTime As Double

        Public Elapsed As Double

        Public ReadOnly Property Count As Integer
    End Class


    Public NotInheritable Class SceneSettings

        Public Title As String

        Public Source As ShapeDocument

        Public Stitcher As GridStitcher


        Public Raster As RasterLayer

        Private _loaded As Boolean

        Private _changed As Boolean

        Private _path As String

        Private _unit As String

        Private _format As String

        ''' <summary>
        ''' ReadOnly stops the lock object from being replaced after construction.
        ''' </summary>
        Private ReadOnly _lock As Object
    End Class

    Private _startTime As Date

    ''' <summary>
    ''' DispatcherTimer raises Tick on its dispatcher's thread, so handlers can update WPF scene
    ''' objects without marshalling.
    ''' </summary>
    Public WithEvents RainTimer As System.Windows.Threading.DispatcherTimer

End Module
