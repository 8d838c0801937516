''' <summary>
''' Keeps module-wide state for a tool panel: the shared list of model groups, the panel's opacity,
''' visibility, label and outline controls, a refresh timer and pending-refresh flags. It also
''' queues selections, each pairing a node with source and target mesh links and an order. String
''' constants name culvert, STE, HEC-RAS 1D and 2D, raster and empty entries. Listeners subscribe to
''' RefreshRequested, whose handler takes no arguments, and SuppressRefresh is a public flag.
''' </summary>
Module ToolHelper
    'Neu 27.10.2022
    Public ReadOnly Groups As New List(Of ModelGroup)
    Private toolPanel As Panel
    Private opacityTrackBar As TrackBar
    Private opacityLabel As Label
    Private applyButton As Button
    Private showCheckBox As CheckBox
    Private closeButton As Button
    Private labelsCheckBox As CheckBox
    Private outlineCheckBox As CheckBox
    Private refreshTimer As System.Windows.Forms.Timer
    Private currentItem As ProjectNode2
    Private ReadOnly settingsKey As String
    Private isBusy As Boolean
    Private hostControl As Control
    Private ReadOnly syncRoot As Object
    Private refreshPending As Boolean
    Private lastMessage As String
    Private ReadOnly pendingSelections As List(Of PendingSelection)
    Private Const CulvertGroupName As String = "CulvertGroup"
    Public SuppressRefresh As Boolean
    Private Const SteName As String = "STE"
    Private Const HecRas2DName As String = "HEC-RAS 2D"
    Private Const HecRas1DName As String = "HEC-RAS 1D"
    Private Const RasterName As String = "Raster"
    Private Const EmptyName As String = "Empty"

    Public Delegate Sub RefreshHandler()

    Public Event RefreshRequested As RefreshHandler

    Private NotInheritable Class PendingSelection
        Public Item As ProjectNode2
        Public SourceLink As MeshProject
        Public TargetLink As MeshProject
        Public Order As Integer
    End Class

End Module
