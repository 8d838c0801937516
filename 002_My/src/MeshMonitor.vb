' Declares events for mesh progress (name and percent), mesh completion (name) and layer changes
' (handle). A shared dictionary keyed by AxMap holds at most one MeshMonitor per map control, and
' _timer, a Windows Forms timer, raises its Tick on the UI thread.
Imports AxMapWinGIS
Imports System.Collections.Concurrent

Public NotInheritable Class MeshMonitor

    Public Event MeshProgress As MeshProgressHandler
    Public Event MeshCompleted As MeshEventHandler
    Public Event LayerChanged As LayerEventHandler

    Public Delegate Sub MeshEventHandler(MeshName As String)
    Public Delegate Sub LayerEventHandler(LayerHandle As Integer)
    Public Delegate Sub MeshProgressHandler(MeshName As String, Percent As Integer)

    Private Shared ReadOnly _instances As Dictionary(Of AxMap, MeshMonitor)
    Private ReadOnly _map As AxMap
    Private ReadOnly _layers As List(Of IMapLayer), _timer As System.Windows.Forms.Timer
    Private _cancellation As Threading.CancellationTokenSource
    Private _isBusy, _isRunning As Boolean, _currentMesh As String, _progress As Double

End Class
