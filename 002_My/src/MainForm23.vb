' Holds the main map window's controls and state, and routes a set of menu clicks to other forms.
' The designer-declared fields supply the map control, ribbon, menus, context menus, trees, grids
' and playback controls that Handles clauses bind to. The plain fields hold mouse, drag,
' selection, folder, table and project state for this class's code. On Load the form publishes
' itself through My.Globals.MainWindow. Most click handlers build a new form or dialog and show
' it, and the two project-based handlers get their MeshProject from CurrentProject, which creates
' the project list on first use and then keeps returning its first entry.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm23
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets a method bind to a control's events through a Handles clause, and the
    ''' binding follows the field rather than the object. Assigning a different control to one of
    ''' these fields moves its handlers to the new control, and assigning Nothing detaches them, so
    ''' replacing a control at run time keeps its handlers wired without any AddHandler call.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    ''' <summary>
    ''' A ContextMenuStrip appears either when a control's ContextMenuStrip property refers to it
    ''' and the user right-clicks that control, or when code calls its Show method with a position.
    ''' The same applies to CMMap, MeasureToolContextMenuStrip, TreeViewContextMenuStrip,
    ''' ResultsTreeCMS and ResultsNodeCMS further down.
    ''' </summary>
    Friend WithEvents MainLayersCMS As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddLayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddVectorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRasterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SymbologyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToLayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Status strip items belong to the form's UI thread, so their Text must be changed from that
    ''' thread. Work running inside RTWSBackgroundWorker1's DoWork should pass updates through
    ''' ReportProgress rather than set these labels directly.
    ''' </summary>
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CalculationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CathmentAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' AxMap1 is the ActiveX wrapper around the MapWinGIS map control. MapWinGIS identifies the
    ''' layers on its map by integer handles, which is the type held by _activeLayerHandle and
    ''' _lastLayerHandle below.
    ''' </summary>
    Friend WithEvents AxMap1 As AxMapWinGIS.AxMap
    Friend WithEvents AutomaticCrossSectionExtractionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LaplasMethodToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FloodInundationMapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateLayerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShapeFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RoutingMethodToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ComputeDepthMapToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents FlowRasterCalculationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SKMVelocityMapToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShearVelocityToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThresholdShearVelocityToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThresholdSedimentSizeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FallVelocityToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' A single ToolTip component can serve any number of controls, each getting its text through
    ''' SetToolTip. A newly added control can therefore get a tooltip from ToolTip1 without a second
    ''' component.
    ''' </summary>
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    ''' <summary>
    ''' A split button has two parts: clicking the button part raises ButtonClick, while the arrow
    ''' opens its DropDownItems. The two parts can therefore do different things, and handlers meant
    ''' only for the button part belong on ButtonClick.
    ''' </summary>
    Friend WithEvents Projection_StatusLabel As ToolStripSplitButton
    Friend WithEvents ChangeProjectionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WGS84ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents NoneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GetProjectionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SetCurrentCRSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CustamiseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As ToolStripSeparator
    Friend WithEvents ExportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PINNMethodToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ANNToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TrainerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ComputeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As ToolStripSeparator
    Friend WithEvents CreateCatchmentSurfaceNewMethodToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreateMaskToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AttirbuteTableToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DataGridViewLV As DataGridView
    Friend WithEvents OptimizationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TrainANNToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RegressionToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KMLToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DEMModificationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BurnRiverToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LinearOptimizationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BedRoughnessToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreatePluvialSurfaceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PresetToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RainbowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TerrainToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SedimentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VelocityToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents WaterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GrayscaleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClassicAreaMeshToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenFolderInFileExplorerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PINNToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BedSlopeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreatePDEPointsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TestPINNToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyCRSAsProj4ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator18 As ToolStripSeparator
    Friend WithEvents RemoveLayerAndSourceFilesToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' Each SplitContainer divides its area into Panel1 and Panel2. SplitterDistance is measured in
    ''' pixels from the left or top edge, depending on Orientation, and setting it outside the range
    ''' the container allows raises an exception.
    ''' </summary>
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents ResultsPanel As Panel
    ''' <summary>
    ''' The RP_ controls are declared together and share a prefix. A TrackBar's Value stays between
    ''' Minimum and Maximum (0 and 10 by default). If Value is used as a zero-based index into n
    ''' items, Maximum must be n - 1. For example, 24 items need Maximum 23, or the last position
    ''' points past the end.
    ''' </summary>
    Friend WithEvents RP_TrackBar As TrackBar
    Friend WithEvents RP_PrevButton As Button
    ''' <summary>
    ''' A CheckBox raises CheckedChanged whenever Checked changes, including when code sets it.
    ''' Toggling RP_PlayCheck, RP_MaxCheck or RP_SyncCheck from code therefore runs the same
    ''' handlers as a user click.
    ''' </summary>
    Friend WithEvents RP_PlayCheck As CheckBox
    Friend WithEvents RP_NextButton As Button
    Friend WithEvents RP_MaxCheck As CheckBox
    Friend WithEvents RP_SyncCheck As CheckBox
    Friend WithEvents RP_TimeLabel As Label
    Friend WithEvents RenameLayerAndSourceFilesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreateSRVFileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChangeLayerSourceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreateConfigToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CreateDamConfigToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PANNToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ExtractTrainingDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TrainPANNToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents NewRasterLayerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StretchUsingCurrentExtentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As ToolStripSeparator
    Friend WithEvents AssignProjectionToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem19 As ToolStripMenuItem
    Friend WithEvents ExtractCrossSectionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SimpleCrossSectionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FlowDepth1DToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FillGapsHydraulicallyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyFilePathToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As ToolStripSeparator
    Friend WithEvents FindProjectedCoordinateSystemUTMZoneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BrowseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FindToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Timer2 As Timer
    Friend WithEvents QuadTreeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Create2DAreaMeshToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HydraulicSimulationToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents CMMap As ContextMenuStrip
    Friend WithEvents SedimentTransportEvaluationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripContainer1 As ToolStripContainer
    Friend WithEvents ToolStrip5 As ToolStrip
    Friend WithEvents ToolStripButton36 As ToolStripButton
    Friend WithEvents ToolStripButton37 As ToolStripButton
    Friend WithEvents ToolStripButton38 As ToolStripButton
    ''' <summary>
    ''' ColumnHeader objects are shown by a ListView only when its View property is Details. In the
    ''' other views the header text is hidden, even though the columns still exist.
    ''' </summary>
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ManageGroupsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator26 As ToolStripSeparator
    Friend WithEvents CopyFileToToolStripMenuItem As ToolStripMenuItem
    ''' <summary>
    ''' The Ribbon* fields follow the ribbon library's containment of tabs, panels and items such as
    ''' buttons, separators, item groups and orb menu items. A button reaches the user only once it
    ''' is in a panel's Items, that panel is in a tab's Panels, and the tab is in Ribbon1's Tabs.
    ''' </summary>
    Friend WithEvents Ribbon1 As Ribbon
    Friend WithEvents RibbonTab1 As RibbonTab
    Friend WithEvents RibbonPanel1 As RibbonPanel
    Friend WithEvents RibbonTab2 As RibbonTab
    Friend WithEvents RibbonPanel2 As RibbonPanel
    Friend WithEvents RibbonPanel3 As RibbonPanel
    Friend WithEvents RibbonOrbRecentItem1 As RibbonOrbRecentItem
    Friend WithEvents RibbonOrbMenuItem1 As RibbonOrbMenuItem
    Friend WithEvents RibbonOrbMenuItem2 As RibbonOrbMenuItem
    Friend WithEvents RibbonPanel4 As RibbonPanel
    Friend WithEvents RibbonButton1 As RibbonButton
    Friend WithEvents RibbonButton2 As RibbonButton
    Friend WithEvents RibbonButton3 As RibbonButton
    Friend WithEvents RibbonButton4 As RibbonButton
    Friend WithEvents RibbonTab4 As RibbonTab
    Friend WithEvents RibbonTab5 As RibbonTab
    Friend WithEvents RibbonTab7 As RibbonTab
    Friend WithEvents RibbonTab8 As RibbonTab
    Friend WithEvents RibbonButton8 As RibbonButton
    Friend WithEvents RibbonSeparator1 As RibbonSeparator
    Friend WithEvents RibbonOrbMenuItem3 As RibbonOrbMenuItem
    Friend WithEvents RibbonOrbMenuItem4 As RibbonOrbMenuItem
    Friend WithEvents RibbonSeparator2 As RibbonSeparator
    Friend WithEvents RibbonOrbOptionButton1 As RibbonOrbOptionButton
    Friend WithEvents RibbonOrbMenuItem5 As RibbonOrbMenuItem
    Friend WithEvents RibbonButton9 As RibbonButton
    Friend WithEvents RibbonButton10 As RibbonButton
    Friend WithEvents RibbonButton11 As RibbonButton
    Friend WithEvents RibbonPanel5 As RibbonPanel
    Friend WithEvents RibbonButton13 As RibbonButton
    Friend WithEvents RibbonButton14 As RibbonButton
    Friend WithEvents RibbonButton15 As RibbonButton
    Friend WithEvents RibbonButton16 As RibbonButton
    Friend WithEvents RibbonButton17 As RibbonButton
    Friend WithEvents RibbonButton18 As RibbonButton
    Friend WithEvents RibbonButton19 As RibbonButton
    Friend WithEvents FR_RibbonButton As RibbonButton
    Friend WithEvents RibbonButton21 As RibbonButton
    Friend WithEvents RibbonButton22 As RibbonButton
    Friend WithEvents RibbonButton24 As RibbonButton
    Friend WithEvents RibbonButton23 As RibbonButton
    Friend WithEvents RibbonButton25 As RibbonButton
    Friend WithEvents RibbonButton26 As RibbonButton
    Friend WithEvents RibbonButton27 As RibbonButton
    Friend WithEvents RibbonButton28 As RibbonButton
    Friend WithEvents RibbonButton29 As RibbonButton
    Friend WithEvents RibbonSeparator3 As RibbonSeparator
    Friend WithEvents RibbonPanel8 As RibbonPanel
    Friend WithEvents RibbonButton30 As RibbonButton
    Friend WithEvents RibbonButton31 As RibbonButton
    Friend WithEvents RibbonSeparator4 As RibbonSeparator
    Friend WithEvents RibbonButton32 As RibbonButton
    Friend WithEvents RibbonSeparator5 As RibbonSeparator
    Friend WithEvents RibbonButton33 As RibbonButton
    Friend WithEvents RibbonButton34 As RibbonButton
    Friend WithEvents RibbonPanel9 As RibbonPanel
    Friend WithEvents RibbonButton35 As RibbonButton
    Friend WithEvents RibbonButton36 As RibbonButton
    Friend WithEvents RibbonButton37 As RibbonButton
    Friend WithEvents RibbonButton38 As RibbonButton
    Friend WithEvents RibbonButton39 As RibbonButton
    Friend WithEvents RibbonButton40 As RibbonButton
    Friend WithEvents RibbonButton41 As RibbonButton
    Friend WithEvents OpenStreetMapRibbonButton As RibbonButton
    Friend WithEvents MapTilerTopoRibbonButton As RibbonButton
    Friend WithEvents RibbonPanel15 As RibbonPanel
    Friend WithEvents RibbonButton42 As RibbonButton
    Friend WithEvents RibbonButton43 As RibbonButton
    Friend WithEvents RibbonPanel16 As RibbonPanel
    Friend WithEvents RibbonButton44 As RibbonButton
    Friend WithEvents RibbonButton45 As RibbonButton
    Friend WithEvents RibbonButton46 As RibbonButton
    Friend WithEvents RibbonButton47 As RibbonButton
    Friend WithEvents RibbonPanel18 As RibbonPanel
    Friend WithEvents RibbonPanel19 As RibbonPanel
    Friend WithEvents RibbonPanel20 As RibbonPanel
    Friend WithEvents RibbonPanel21 As RibbonPanel
    Friend WithEvents RibbonPanel22 As RibbonPanel
    Friend WithEvents RibbonButton53 As RibbonButton
    Friend WithEvents RibbonButton54 As RibbonButton
    Friend WithEvents RibbonButton55 As RibbonButton
    Friend WithEvents RibbonButton57 As RibbonButton
    Friend WithEvents RibbonButton58 As RibbonButton
    Friend WithEvents RibbonButton59 As RibbonButton
    Friend WithEvents RibbonButton60 As RibbonButton
    Friend WithEvents RibbonButton62 As RibbonButton
    Friend WithEvents RibbonButton63 As RibbonButton
    Friend WithEvents RibbonButton64 As RibbonButton
    Friend WithEvents RibbonButton52 As RibbonButton
    Friend WithEvents RibbonPanel23 As RibbonPanel
    Friend WithEvents RibbonButton48 As RibbonButton
    Friend WithEvents RibbonButton49 As RibbonButton
    Friend WithEvents RibbonButton65 As RibbonButton
    Friend WithEvents RibbonButton56 As RibbonButton
    Friend WithEvents RibbonButton66 As RibbonButton
    Friend WithEvents SelectedShapesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton20 As RibbonButton
    Friend WithEvents RibbonButton67 As RibbonButton
    Friend WithEvents RibbonButton61 As RibbonButton
    Friend WithEvents RibbonButton68 As RibbonButton
    Friend WithEvents RibbonButton69 As RibbonButton
    Friend WithEvents CatchmentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DelineateUsingStreamLineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton6 As RibbonButton
    Friend WithEvents RibbonButton70 As RibbonButton
    Friend WithEvents RibbonButton71 As RibbonButton
    Friend WithEvents RibbonButton72 As RibbonButton
    Friend WithEvents RibbonButton73 As RibbonButton
    Friend WithEvents RibbonButton74 As RibbonButton
    Friend WithEvents RibbonButton75 As RibbonButton
    Friend WithEvents RibbonButton76 As RibbonButton
    Friend WithEvents RibbonButton77 As RibbonButton
    Friend WithEvents RibbonButton5 As RibbonButton
    Friend WithEvents RibbonButton7 As RibbonButton
    Friend WithEvents RibbonSeparator6 As RibbonSeparator
    Friend WithEvents RibbonOrbMenuItem6 As RibbonOrbMenuItem
    Friend WithEvents RibbonButton78 As RibbonButton
    Friend WithEvents RenameLayerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonPanel24 As RibbonPanel
    Friend WithEvents RibbonButton79 As RibbonButton
    Friend WithEvents RibbonOrbMenuItem7 As RibbonOrbMenuItem
    Friend WithEvents RibbonSeparator7 As RibbonSeparator
    Friend WithEvents XYToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyCoordinatesToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RibbonButton80 As RibbonButton
    Friend WithEvents RibbonButton81 As RibbonButton
    Friend WithEvents RibbonButton82 As RibbonButton
    Friend WithEvents RibbonButton83 As RibbonButton
    Friend WithEvents RibbonPanel25 As RibbonPanel
    Friend WithEvents RibbonButton84 As RibbonButton
    Friend WithEvents RibbonButton85 As RibbonButton
    Friend WithEvents RibbonButton86 As RibbonButton
    Friend WithEvents RibbonButton87 As RibbonButton
    Friend WithEvents RibbonButton88 As RibbonButton
    Friend WithEvents BedChangesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SedimentConcenterationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonTab3 As RibbonTab
    Friend WithEvents RibbonPanel26 As RibbonPanel
    Friend WithEvents RibbonButton89 As RibbonButton
    Friend WithEvents RibbonButton90 As RibbonButton
    Friend WithEvents RibbonButton91 As RibbonButton
    Friend WithEvents RibbonPanel27 As RibbonPanel
    Friend WithEvents GoogleSateliteRibbonButton As RibbonButton
    Friend WithEvents GoogleHybridRibbonButton As RibbonButton
    Friend WithEvents GoogleTerrainRibbonButton As RibbonButton
    Friend WithEvents RibbonPanel29 As RibbonPanel
    Friend WithEvents RibbonButton96 As RibbonButton
    Friend WithEvents RibbonButton97 As RibbonButton
    Friend WithEvents RibbonButton98 As RibbonButton
    Friend WithEvents RibbonButton99 As RibbonButton
    Friend WithEvents ZoomToIranToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ZoomToUSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExtentToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyExtentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PasteExtentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents MyExtentsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MyExtentsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents RibbonPanel30 As RibbonPanel
    Friend WithEvents RibbonButton100 As RibbonButton
    Friend WithEvents RibbonPanel31 As RibbonPanel
    Friend WithEvents RibbonButton101 As RibbonButton
    Friend WithEvents RibbonPanel32 As RibbonPanel
    Friend WithEvents RibbonButton104 As RibbonButton
    ''' <summary>
    ''' A BackgroundWorker runs DoWork on a thread-pool thread. When it is started from the UI
    ''' thread, it raises ProgressChanged and RunWorkerCompleted back on the UI thread. Controls
    ''' such as ProgressBar1 must therefore be updated from those two events and not from DoWork.
    ''' Calling RunWorkerAsync while IsBusy is True throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents RTWSBackgroundWorker1 As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Setting Value outside Minimum..Maximum (0 and 100 by default) throws
    ''' ArgumentOutOfRangeException, so a step count has to be scaled first. For example, step 57 of
    ''' 120 gives 57 * 100 \ 120 = 47.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents RibbonPanel33 As RibbonPanel
    Friend WithEvents RibbonButton106 As RibbonButton
    Friend WithEvents RibbonButton107 As RibbonButton
    Friend WithEvents RibbonButton108 As RibbonButton
    Friend WithEvents RibbonButton109 As RibbonButton
    Friend WithEvents RibbonSeparator9 As RibbonSeparator
    Friend WithEvents RibbonButton110 As RibbonButton
    Friend WithEvents GoToXYToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenTopoMapRibbonButton As RibbonButton
    Friend WithEvents RibbonButton118 As RibbonButton
    Friend WithEvents RibbonButton50 As RibbonButton
    Friend WithEvents RibbonButton51 As RibbonButton
    Friend WithEvents RibbonButton119 As RibbonButton
    Friend WithEvents RibbonButton120 As RibbonButton
    Friend WithEvents RibbonPanel34 As RibbonPanel
    Friend WithEvents RibbonButton121 As RibbonButton
    Friend WithEvents RibbonButton123 As RibbonButton
    Friend WithEvents RibbonButton124 As RibbonButton
    Friend WithEvents RibbonButton125 As RibbonButton
    Friend WithEvents RibbonPanel35 As RibbonPanel
    Friend WithEvents RibbonButton126 As RibbonButton
    Friend WithEvents RibbonButton127 As RibbonButton
    Friend WithEvents RibbonButton128 As RibbonButton
    Friend WithEvents RibbonPanel36 As RibbonPanel
    Friend WithEvents RibbonButton129 As RibbonButton
    Friend WithEvents RibbonPanel37 As RibbonPanel
    Friend WithEvents RibbonButton130 As RibbonButton
    Friend WithEvents RibbonButton131 As RibbonButton
    Friend WithEvents RibbonButton133 As RibbonButton
    Friend WithEvents RibbonButton134 As RibbonButton
    Friend WithEvents RibbonButton135 As RibbonButton
    Friend WithEvents RibbonButton136 As RibbonButton
    Friend WithEvents RibbonTab9 As RibbonTab
    Friend WithEvents RibbonPanel38 As RibbonPanel
    Friend WithEvents RibbonPanel39 As RibbonPanel
    Friend WithEvents RibbonButton137 As RibbonButton
    Friend WithEvents RibbonPanel40 As RibbonPanel
    Friend WithEvents RibbonButton138 As RibbonButton
    Friend WithEvents RibbonButton139 As RibbonButton
    Friend WithEvents RibbonButton140 As RibbonButton
    Friend WithEvents RibbonButton141 As RibbonButton
    Friend WithEvents RibbonButton143 As RibbonButton
    Friend WithEvents ExportDelineatedWatershedPolygonToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SendToGroupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewGroupToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton146 As RibbonButton
    Friend WithEvents RibbonSeparator10 As RibbonSeparator
    Friend WithEvents RibbonPanel41 As RibbonPanel
    Friend WithEvents RibbonButton145 As RibbonButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportVisibleVectorsAsDXFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DXFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RibbonOrbOptionButton3 As RibbonOrbOptionButton
    Friend WithEvents RibbonButton147 As RibbonButton
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ShowDeveloperMenuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton148 As RibbonButton
    Friend WithEvents RibbonButton149 As RibbonButton
    Friend WithEvents RibbonButton150 As RibbonButton
    Friend WithEvents RibbonButton151 As RibbonButton
    Friend WithEvents MeasureToolContextMenuStrip As ContextMenuStrip
    Friend WithEvents TotalLengthToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton153 As RibbonButton
    Friend WithEvents ViewInSTEGeo3DToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FlowAnimationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AsTerrainToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AsWaterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AsCulvertToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AsLineToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AsObjectToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton154 As RibbonButton
    Friend WithEvents RibbonTab10 As RibbonTab
    Friend WithEvents RibbonButton155 As RibbonButton
    Friend WithEvents AsPointsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton156 As RibbonButton
    Friend WithEvents AsPolygonToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton159 As RibbonButton
    Friend WithEvents ToolStripSeparator12 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents AddCADDrawingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabPage3 As TabPage
    ''' <summary>
    ''' A node's ImageIndex points into the ImageList assigned to its tree's ImageList property.
    ''' Reordering the images in that list changes which icon every node shows, even though no node
    ''' is edited.
    ''' </summary>
    Friend WithEvents TreeView1 As TreeView
    Friend WithEvents ImageList2 As ImageList
    Friend WithEvents TreeViewContextMenuStrip As ContextMenuStrip
    Friend WithEvents SelectLayersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OnlyThisLayerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AllIdentifiedLayersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectIdentifiedLayersToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As ToolStripSeparator
    Friend WithEvents AttributeTableToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonTab11 As RibbonTab
    Friend WithEvents RibbonPanel42 As RibbonPanel
    Friend WithEvents RibbonButton160 As RibbonButton
    Friend WithEvents RibbonButton161 As RibbonButton
    Friend WithEvents RibbonButton163 As RibbonButton
    Friend WithEvents AddTINToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton165 As RibbonButton
    Friend WithEvents NewTINLayerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UsingRasterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UsingPolygonToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UsingPointsLinesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LayerAssociationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectedValueToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SelectedLayerValuesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AllLayerValuesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonPanel43 As RibbonPanel
    Friend WithEvents RibbonButton157 As RibbonButton
    Friend WithEvents RibbonButton158 As RibbonButton
    Friend WithEvents RibbonPanel44 As RibbonPanel
    Friend WithEvents RibbonButton164 As RibbonButton
    Friend WithEvents RibbonPanel45 As RibbonPanel
    Friend WithEvents RibbonButton166 As RibbonButton
    Friend WithEvents RibbonPanel46 As RibbonPanel
    Friend WithEvents RibbonButton167 As RibbonButton
    Friend WithEvents RibbonButton168 As RibbonButton
    Friend WithEvents TreeView2 As TreeView
    Friend WithEvents ResultsTreeCMS As ContextMenuStrip
    Friend WithEvents RT_NewTimeSeriesMenuItem As ToolStripMenuItem
    Friend WithEvents RT_Separator1 As ToolStripSeparator
    Friend WithEvents RT_RemoveAllMenuItem As ToolStripMenuItem
    Friend WithEvents RT_LayerAssociationsMenuItem As ToolStripMenuItem
    Friend WithEvents RN_LayerAssociationsMenuItem As ToolStripMenuItem
    Friend WithEvents ResultsNodeCMS As ContextMenuStrip
    Friend WithEvents RN_NewTimeSeriesMenuItem As ToolStripMenuItem
    Friend WithEvents RN_AddRasterSeriesMenuItem As ToolStripMenuItem
    Friend WithEvents RN_Separator1 As ToolStripSeparator
    Friend WithEvents RN_SymbologyMenuItem As ToolStripMenuItem
    Friend WithEvents RN_ZoomToMenuItem As ToolStripMenuItem
    Friend WithEvents RN_AddToMainMenuItem As ToolStripMenuItem
    Friend WithEvents RN_FlowAnimationMenuItem As ToolStripMenuItem
    Friend WithEvents RN_Separator2 As ToolStripSeparator
    Friend WithEvents RN_OpenFolderMenuItem As ToolStripMenuItem
    Friend WithEvents RN_CopyPathMenuItem As ToolStripMenuItem
    Friend WithEvents RN_Separator3 As ToolStripSeparator
    Friend WithEvents RN_BringToFrontMenuItem As ToolStripMenuItem
    Friend WithEvents RN_SendToBackMenuItem As ToolStripMenuItem
    Friend WithEvents RN_LayerCRSMenuItem As ToolStripMenuItem
    Friend WithEvents RN_RenameMenuItem As ToolStripMenuItem
    Friend WithEvents RN_PropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents RN_Separator5 As ToolStripSeparator
    Friend WithEvents RN_RemoveMenuItem As ToolStripMenuItem
    Friend WithEvents RN_RemoveAllMenuItem As ToolStripMenuItem
    Friend WithEvents RN_SetCRSFromLayerMenuItem As ToolStripMenuItem
    Friend WithEvents RN_CopyCRSProj4MenuItem As ToolStripMenuItem
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents RibbonPanel47 As RibbonPanel
    Friend WithEvents RibbonPanel48 As RibbonPanel
    Friend WithEvents RibbonButton170 As RibbonButton
    Friend WithEvents LoadResultsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents STEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HECRASToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As ToolStripSeparator
    Friend WithEvents RibbonButton169 As RibbonButton
    Friend WithEvents RibbonButton171 As RibbonButton
    Friend WithEvents RN_NewResultLayerMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton173 As RibbonButton
    Friend WithEvents RN_SaveSimulationAsMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonTab12 As RibbonTab
    Friend WithEvents RibbonPanel49 As RibbonPanel
    Friend WithEvents RibbonDescriptionMenuItem1 As RibbonDescriptionMenuItem
    Friend WithEvents RibbonDescriptionMenuItem2 As RibbonDescriptionMenuItem
    Friend WithEvents RibbonDescriptionMenuItem3 As RibbonDescriptionMenuItem
    Friend WithEvents RibbonDescriptionMenuItem4 As RibbonDescriptionMenuItem
    Friend WithEvents RibbonButton12 As RibbonButton
    Friend WithEvents RibbonButton144 As RibbonButton
    Friend WithEvents RibbonButton174 As RibbonButton
    Friend WithEvents RibbonButton175 As RibbonButton
    Friend WithEvents RibbonSeparator8 As RibbonSeparator
    Friend WithEvents RibbonButton176 As RibbonButton
    Friend WithEvents RibbonPanel50 As RibbonPanel
    Friend WithEvents RibbonButton177 As RibbonButton
    Friend WithEvents RibbonButton178 As RibbonButton
    Friend WithEvents RibbonButton181 As RibbonButton
    Friend WithEvents RibbonButton183 As RibbonButton
    Friend WithEvents RibbonPanel51 As RibbonPanel
    Friend WithEvents RibbonButton184 As RibbonButton
    Friend WithEvents RibbonPanel52 As RibbonPanel
    Friend WithEvents RibbonButton189 As RibbonButton
    Friend WithEvents RibbonButton196 As RibbonButton
    Friend WithEvents RibbonButton197 As RibbonButton
    Friend WithEvents RibbonButton190 As RibbonButton
    Friend WithEvents RibbonButton191 As RibbonButton
    Friend WithEvents RibbonButton192 As RibbonButton
    Friend WithEvents RibbonButton193 As RibbonButton
    Friend WithEvents RibbonButton194 As RibbonButton
    Friend WithEvents RibbonButton195 As RibbonButton
    Friend WithEvents RibbonItemGroup1 As RibbonItemGroup
    Friend WithEvents RibbonButton198 As RibbonButton
    Friend WithEvents RibbonButton199 As RibbonButton
    Friend WithEvents RibbonPanel53 As RibbonPanel
    Friend WithEvents RibbonButton200 As RibbonButton
    Friend WithEvents RibbonSeparator11 As RibbonSeparator
    Friend WithEvents RibbonButton201 As RibbonButton
    Friend WithEvents RibbonButton202 As RibbonButton
    Friend WithEvents RibbonButton203 As RibbonButton
    Friend WithEvents RibbonButton204 As RibbonButton
    Friend WithEvents RibbonButton205 As RibbonButton
    Friend WithEvents RibbonButton206 As RibbonButton
    Friend WithEvents RibbonButton207 As RibbonButton
    Friend WithEvents RibbonButton208 As RibbonButton
    Friend WithEvents RibbonButton209 As RibbonButton
    Friend WithEvents RibbonButton210 As RibbonButton
    Friend WithEvents RibbonButton211 As RibbonButton
    Friend WithEvents RibbonButton212 As RibbonButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddWaterSurfaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewInSTEGeo3DToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents RN_CulvertDetailsMenuItem As ToolStripMenuItem
    Friend WithEvents AddWebMapLayerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DownloadGEEDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton213 As RibbonButton
    Friend WithEvents RibbonButton214 As RibbonButton
    Friend WithEvents SwitchLiveDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonButton215 As RibbonButton
    Friend WithEvents RibbonButton216 As RibbonButton
    Friend WithEvents RibbonSeparator12 As RibbonSeparator
    Friend WithEvents RibbonButton217 As RibbonButton
    Friend WithEvents RibbonButton218 As RibbonButton
    Friend WithEvents RibbonButton219 As RibbonButton
    Friend WithEvents RibbonSeparator13 As RibbonSeparator
    Friend WithEvents ReloadTilesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RibbonPanel6 As RibbonPanel
    Friend WithEvents RibbonButton105 As RibbonButton
    Friend WithEvents RibbonSeparator14 As RibbonSeparator
    Friend WithEvents RibbonButton92 As RibbonButton
    Friend WithEvents RibbonButton93 As RibbonButton
    Friend WithEvents RibbonButton94 As RibbonButton
    Friend WithEvents RibbonSeparator15 As RibbonSeparator
    Friend WithEvents RibbonItemGroup2 As RibbonItemGroup
    Friend WithEvents RibbonButton113 As RibbonButton
    Friend WithEvents RibbonButton114 As RibbonButton
    Friend WithEvents RibbonButton115 As RibbonButton
    Friend WithEvents RibbonButton116 As RibbonButton
    Friend WithEvents RibbonSeparator16 As RibbonSeparator
    Friend WithEvents RibbonItemGroup3 As RibbonItemGroup
    Friend WithEvents RibbonButton111 As RibbonButton
    Friend WithEvents RibbonButton117 As RibbonButton
    Friend WithEvents RibbonButton179 As RibbonButton
    Friend WithEvents RibbonSeparator17 As RibbonSeparator
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents RibbonPanel7 As System.Windows.Forms.RibbonPanel

    ''' <summary>
    ''' Being ReadOnly, this can be assigned only where it is declared or in a constructor of this
    ''' class; every other member can only read it. The same holds for _dataFolder and _layerTags.
    ''' </summary>
    Private ReadOnly _appDirectory As String
    ''' <summary>
    ''' Both arrays stay Nothing until some code assigns them, so reading Length or an element
    ''' before that throws NullReferenceException. Being Public, they can be replaced from outside
    ''' this class at any time.
    ''' </summary>
    Public _layerIndices As Integer()
    Public _shapeIndices As Integer()
    ''' <summary>
    ''' Both start at 0. Because 0 is also a valid position, the default value alone cannot tell
    ''' "not yet set" apart from "first item".
    ''' </summary>
    Public _currentIndex As Integer
    Public _currentStep As Integer
    ''' <summary>
    ''' Stays Nothing until some code assigns a shape. Whatever it holds when a click arrives is
    ''' handed to SedimentReachAreaForm and ShapeProcessingForm, and that includes Nothing.
    ''' </summary>
    Private _selectedShape As MapWinGIS.Shape
    ''' <summary>
    ''' Mouse coordinates as whole pixels, both 0 until first written.
    ''' </summary>
    Private _mouseX As Integer
    Private _mouseY As Integer
    ''' <summary>
    ''' Public and Nothing until assigned, so callers must not read its members before some code
    ''' sets it.
    ''' </summary>
    Public _globalSettings As MapWinGIS.GlobalSettings
    Private ReadOnly _dataFolder As String
    ''' <summary>
    ''' Public, so other classes can change which layer counts as active. It starts at 0 like the
    ''' private _lastLayerHandle, and 0 is itself an ordinary Integer value.
    ''' </summary>
    Public _activeLayerHandle As Integer
    Private _lastLayerHandle As Integer
    ''' <summary>
    ''' Point is a structure, so this field holds its own copy. Changing a Point obtained elsewhere
    ''' does not change it, and it starts at (0, 0).
    ''' </summary>
    Private _lastMousePoint As System.Drawing.Point
    ''' <summary>
    ''' The drag flag and the two start coordinates belong together. They start as False, 0 and 0,
    ''' so code that reads the start coordinates should check the flag first.
    ''' </summary>
    Private _isDragging As Boolean
    Private _dragStartX As Integer
    Private _dragStartY As Integer
    ''' <summary>
    ''' Both folder paths are Nothing until assigned. Passing Nothing to System.IO.Path.Combine
    ''' throws ArgumentNullException, so callers need a value set before building paths from them.
    ''' </summary>
    Public _projectFolder As String
    Public _outputFolder As String
    Private _simulationState As SimulationState
    ''' <summary>
    ''' Both tables stay Nothing until assigned and can be replaced from outside through these
    ''' public fields. Code holding an earlier reference keeps using the old table after a
    ''' replacement.
    ''' </summary>
    Public _layerTable As System.Data.DataTable
    Public _resultsTable As System.Data.DataTable
    ''' <summary>
    ''' Starts at 0, which is also the first valid index, so it cannot by itself mean "nothing
    ''' selected".
    ''' </summary>
    Public _selectedIndex As Integer
    ''' <summary>
    ''' Starts as False. As a plain public Boolean it gives no thread synchronisation, so reading
    ''' and writing it is consistent only when both happen on the same thread.
    ''' </summary>
    Public _isBusy As Boolean
    ''' <summary>
    ''' Public reference to another form, Nothing until assigned.
    ''' </summary>
    Public _parentForm As System.Windows.Forms.Form
    ''' <summary>
    ''' A Process object exposes MainWindowHandle, an IntPtr of the kind that the two user32 imports
    ''' below accept. Reading members such as MainWindowHandle or HasExited needs a process that has
    ''' been started.
    ''' </summary>
    Private _helpProcess As System.Diagnostics.Process
    ''' <summary>
    ''' SW_RESTORE is the ShowWindow command that restores a minimized or maximized window to its
    ''' normal size and position.
    ''' </summary>
    Private Const SW_RESTORE As Integer = 9
    ''' <summary>
    ''' Declared As Object, so member calls on it are resolved at run time through late binding,
    ''' which requires Option Strict Off. A missing member then fails with an exception when the
    ''' call runs, not when the code compiles.
    ''' </summary>
    Private _viewerWindow As Object
    ''' <summary>
    ''' As a WithEvents field, any Handles MeshSched.* clause attaches to whatever MeshMonitor is
    ''' assigned here. Assigning a new monitor moves those handlers to it and detaches them from the
    ''' previous one.
    ''' </summary>
    Friend WithEvents MeshSched As MeshMonitor
    ''' <summary>
    ''' Created lazily by CurrentProject when still Nothing. Because it is Public, outside code can
    ''' replace the list. An empty replacement makes CurrentProject throw, and any non-empty
    ''' replacement changes which project CurrentProject returns.
    ''' </summary>
    Public _meshProjects As System.Collections.Generic.List(Of MeshProject)
    Private _currentFile As String
    ''' <summary>
    ''' A ConditionalWeakTable compares keys by reference and holds them weakly, so a tag disappears
    ''' once its key object is garbage-collected. Calling Add twice for the same key throws
    ''' ArgumentException, while AddOrUpdate or Remove followed by Add changes an existing tag.
    ''' </summary>
    Private ReadOnly _layerTags As System.Runtime.CompilerServices.ConditionalWeakTable(Of Object, String)

    ''' <summary>
    ''' Imported from user32 to ask Windows to bring the window with the given handle to the
    ''' foreground. It returns False when the request is not granted, and Windows can refuse it for
    ''' a process that is not in the foreground.
    ''' </summary>
    <DllImport("user32.dll")>
    Private Shared Function SetForegroundWindow(p0 As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' Imported from user32. The first argument is a window handle and the second a show command
    ''' such as SW_RESTORE. The Boolean it returns reports whether the window was visible before the
    ''' call, not whether the call succeeded.
    ''' </summary>
    <DllImport("user32.dll")>
    Private Shared Function ShowWindow(p0 As IntPtr, p1 As Integer) As Boolean
    End Function

    ''' <summary>
    ''' Runs once when the form first loads, before the user can use its menus.
    ''' </summary>
    Private Sub MainForm23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Stores this instance in My.Globals.MainWindow so that code reading that property reaches
        ' this window from then on. Before Load runs, this method has not set it, so a reader at
        ' that point sees whatever value the property held before.
        My.Globals.MainWindow = Me
    End Sub

    ''' <summary>
    ''' The open project; the first screen that needs one starts it.
    ''' </summary>
    Private Function CurrentProject() As MeshProject
        ' A new list holding one fresh MeshProject is created only when the field is Nothing. A
        ' list that already exists is kept as it is. For example, the first click on the
        ' dam-config item creates project A, and a later click on the area item finds the list
        ' present and gets A again.
        If _meshProjects Is Nothing Then _meshProjects = New List(Of MeshProject) From {New MeshProject()}
        ' Returns index 0 every time, so any later projects in the list are never returned here. A
        ' list assigned from outside with no entries makes this line throw
        ' ArgumentOutOfRangeException.
        Return _meshProjects(0)
    End Function

    ''' <summary>
    ''' Each click makes and shows a separate MainForm20, and Show returns at once. Several setup
    ''' windows can therefore be open together, and none of them is owned by this form.
    ''' </summary>
    Private Sub OpenProjectMenuItem_Click(sender As Object, e As EventArgs) Handles OpenProjectMenuItem.Click
        Dim setup As New MainForm20()
        setup.Show()
    End Sub

    ''' <summary>
    ''' Opens a modal dialog: ShowDialog(Me) blocks this handler and keeps input away from this form
    ''' until the dialog closes.
    ''' </summary>
    Private Sub CreateDamConfigToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateDamConfigToolStripMenuItem.Click
        ' Receives the shared project from CurrentProject and the current value of _selectedShape,
        ' which is Nothing if no shape has been assigned yet.
        Dim reach As New SedimentReachAreaForm(CurrentProject(), _selectedShape)
        reach.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Shown modelessly, so this form stays usable while the chart is open, and each click opens
    ''' another chart window.
    ''' </summary>
    Private Sub AreaMenuItem_Click(sender As Object, e As EventArgs) Handles AreaMenuItem.Click
        ' Gets the same MeshProject object that CurrentProject gives the reach dialog, because
        ' both calls return entry 0 of the same list.
        Dim volumes As New VolumeChartForm(CurrentProject())
        volumes.Show()
    End Sub

    ''' <summary>
    ''' The shape reference is read when the click arrives. Assigning a different shape to
    ''' _selectedShape later does not change the reference already passed to this form.
    ''' </summary>
    Private Sub SelectedShapesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectedShapesToolStripMenuItem.Click
        Dim processing As New ShapeProcessingForm(_selectedShape)
        processing.Show()
    End Sub

    ''' <summary>
    ''' Creates a new calculator window on every click, and the windows are independent of each
    ''' other.
    ''' </summary>
    Private Sub ThresholdShearVelocityToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ThresholdShearVelocityToolStripMenuItem.Click
        Dim calculator As New HydraulicCalculatorForm()
        calculator.Show()
    End Sub

    ''' <summary>
    ''' RiverSelectionForm is shown through its type name. For a form type, Visual Basic uses the
    ''' default instance, so repeated clicks show the same window instead of a new one each time.
    ''' The default instance is created again on the next access after it has been closed and
    ''' disposed.
    ''' </summary>
    Private Sub SedimentTransportEvaluationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SedimentTransportEvaluationToolStripMenuItem.Click
        RiverSelectionForm.Show()
    End Sub

    Private Sub BedRoughnessToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BedRoughnessToolStripMenuItem.Click
        ' A new, independent selection window on every click.
        Dim models As New ModelSelectionForm()
        models.Show()
    End Sub

    Private Sub SelectLayersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectLayersToolStripMenuItem.Click
        ' TePr is set before Show so that the new PointLayer is already in place when the form's
        ' Load event runs, which happens on the first Show. Setting it after Show would leave Load
        ' working without it.
        Dim settings As New DemSettingsForm()
        settings.TePr = New ElevationTools.PointLayer()
        settings.Show()
    End Sub

    Private Sub SendToGroupToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SendToGroupToolStripMenuItem.Click
        ' A form shown with ShowDialog is not disposed when it closes, so Using disposes it after
        ' ShowDialog returns. ToolHelper.Groups is read at the moment of the click.
        Using groups As New LayerSelectForm(ToolHelper.Groups)
            ' Modal and owned by this form, so the Using block is left only after the user closes
            ' the dialog.
            groups.ShowDialog(Me)
        End Using
    End Sub

    Private Sub OptimizationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OptimizationToolStripMenuItem.Click
        ' Modeless, so several optimizer windows can run at once and this handler returns
        ' immediately.
        Dim optimizer As New SedimentTransportForm3()
        optimizer.Show()
    End Sub

    Private Sub AddLayerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddLayerToolStripMenuItem.Click
        ' A fresh AddLayerForm per click, shown modelessly.
        Dim addLayer As New AddLayerForm()
        addLayer.Show()
    End Sub

    Private Sub LabelsMenuItem_Click(sender As Object, e As EventArgs) Handles LabelsMenuItem.Click
        ' A fresh LayerStyleForm per click, shown modelessly and not owned by this form.
        Dim style As New LayerStyleForm()
        style.Show()
    End Sub

    Private Sub ImageMenuItem_Click(sender As Object, e As EventArgs) Handles ImageMenuItem.Click
        ' A fresh PictureListForm per click, shown modelessly.
        Dim pictures As New PictureListForm()
        pictures.Show()
    End Sub

    Private Sub TableMenuItem_Click(sender As Object, e As EventArgs) Handles TableMenuItem.Click
        ' As with the group dialog, Using disposes the editor once its modal session ends, because
        ' closing a form shown with ShowDialog does not dispose it.
        Using editor As New GridEditorForm4()
            editor.ShowDialog(Me)
        End Using
    End Sub
End Class
