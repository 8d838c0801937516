' Declares ViewerWindow's own state: the DEM file and its loaded extent, two dispatcher timers,
' directional and ambient lights, a stopwatch with the last time read, keyboard command maps, an
' ocean texture and memory stream, corner coordinates and camera speed defaults. It also exposes
' the camera, effects manager and NVIDIA Optimus enabler as properties. PropertyChanged here
' satisfies the INotifyPropertyChanged interface that frmUse3D.xaml.vb adds to the same class.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Input

Partial Public Class ViewerWindow
    Inherits System.Windows.Window

#Region "Properties"

    Private ReadOnly DemFile As String
    Private DemExtentLoaded As Boolean
    Private DemXMin As Double
    Private DemXMax As Double
    Private DemYMin As Double
    Private DemYMax As Double
    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class attach tick handlers to either timer.
    ''' </summary>
    Private WithEvents DispatcherTimer As System.Windows.Threading.DispatcherTimer
    Private WithEvents gameTimer As System.Windows.Threading.DispatcherTimer
    Private _directionalLight3D As HelixToolkit.Wpf.SharpDX.DirectionalLight3D
    Private _ambientLight3D As HelixToolkit.Wpf.SharpDX.AmbientLight3D
    ReadOnly watch As Stopwatch
    Private lastTime As Double
    Private CurrentOpenGLVersion As String
    Private commands As Dictionary(Of Key, CameraCommand)
    Private activeKey As Key
    Private keysDown As HashSet(Of Key)
    Private keysBindings As List(Of KeyBinding)
    ''' <summary>
    ''' Shared, so every ViewerWindow instance uses the same set.
    ''' </summary>
    Private Shared ReadOnly NavigationKeys As HashSet(Of Key)
    'Surface texture info
    Private environmentMap3D As HelixToolkit.Wpf.SharpDX.EnvironmentMap3D
    Private OceanSurface As HelixToolkit.SharpDX.TextureModel
    Private ms As MemoryStream
    Private VertexSkip As Integer
    Private OpenGLVersion As String
    Private Xll As Double
    Private Yll As Double
    Private Xur As Double
    Private Yur As Double
    Private ShowMsgBox As String
    Private IsMax As Boolean

    Private Const DefaultMoveSpeed As Double = 10
    Private Const DefaultRotateSpeed As Double = 1
    Private Const DefaultZoomSpeed As Double = 1
    ''' <summary>
    ''' Lower bound for the speed values.
    ''' </summary>
    Private Const MinSpeed As Double = 0.1

#End Region

    Public Property nvEnabler As HelixToolkit.SharpDX.Utilities.NVOptimusEnabler

    Public ReadOnly Property EffectsManager As HelixToolkit.SharpDX.EffectsManager

    ''' <summary>
    ''' Gets or sets the camera.
    ''' </summary>
    ''' <value>
    ''' The camera.
    ''' </value>
    Public Property MyCamera As HelixToolkit.Wpf.SharpDX.Camera

    ''' <summary>
    ''' Raise with the property name so WPF bindings refresh.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

End Class
