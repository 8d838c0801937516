' Declares a Windows Forms class that holds only private state (flags, values, result objects,
' index arrays, a timer) and a read-only IsReady property; nothing in this class yet reads or
' changes that state.
Imports WinFormAnimation
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports MathNet.Numerics
Imports MathNet.Numerics.LinearAlgebra
Imports Microsoft.Web.WebView2

Public Class WaterSurfaceForm

    Private Const BufferDistance As Integer = 10000
    Private Const LayerPrefix As String = "RiverFlow Water Surface"
    ''' <summary>
    ''' The list starts as Nothing, so it must be created before any item is added.
    ''' </summary>
    Private LayersAddedBySegment As List(Of String)
    Private hasChanges As Boolean
    Private activeProject As MeshProject
    Private currentSessionId As Integer
    Private isExportInProgress As Boolean
    Private isUpdating As Boolean
    ''' <summary>
    ''' Declaring the timer WithEvents lets methods bind to its Tick event with a Handles clause.
    ''' </summary>
    Private WithEvents DebounceTimer As System.Windows.Forms.Timer
    Private isLoading As Boolean
    Private upChanged As Boolean
    Private downChanged As Boolean
    Private upValue As Double
    Private downValue As Double
    Private selectedIndex As Integer
    Private Const MaxPoints As Integer = 100000
    Private upResult As FlowResult
    Private downResult As FlowResult
    ''' <summary>
    ''' Both arrays are Nothing until they are assigned.
    ''' </summary>
    Private upIndices() As Integer
    Private downIndices() As Integer
    Private upLevel As Double
    Private downLevel As Double
    Private extentShapefile As MapWinGIS.Shapefile
    Private lagForm As LagEstimateForm
    Private coordinateLabel As System.Windows.Forms.ToolStripStatusLabel

    ''' <summary>
    ''' This read-only auto-property starts as False and can only be set inside the class, either in
    ''' a constructor or through its backing field _IsReady.
    ''' </summary>
    Public ReadOnly Property IsReady As Boolean

End Class
