<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ProfileChartForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProfileChart As DataVisualization.Charting.Chart
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents StatusLabel As ToolStripStatusLabel
    Friend WithEvents PositionScrollBar As HScrollBar
    Friend WithEvents DistanceLabel As Label
    Friend WithEvents ToggleCheckBox As CheckBox
    Friend WithEvents AnimationTimer As Timer
    Friend WithEvents ViewTabs As TabControl
    Friend WithEvents ChartTab As TabPage
    Friend WithEvents TableTab As TabPage
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents ShapeSelector As ComboBox
    Friend WithEvents ChartMenu As ContextMenuStrip
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents GridMenu As ContextMenuStrip
    Friend WithEvents LayerSelector As ComboBox
    Friend WithEvents ShowPointerMenuItem As ToolStripMenuItem
    Friend WithEvents ComputeDydxMenuItem As ToolStripMenuItem
    Friend WithEvents CoordinateLabel As ToolStripStatusLabel
    Friend WithEvents RefreshMenuItem As ToolStripMenuItem
    Friend WithEvents ContentSplitter As SplitContainer
    Friend WithEvents ExportChartMenuItem As ToolStripMenuItem
    Friend WithEvents ZoomToProfileMenuItem As ToolStripMenuItem
    Friend WithEvents ExportCsvMenuItem As ToolStripMenuItem
    Friend WithEvents ExportAllTimesMenuItem As ToolStripMenuItem
    Friend WithEvents ExportAllTimesChartMenuItem As ToolStripMenuItem
    Friend WithEvents ToolsMenuItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents LeftPanel As Panel
    Friend WithEvents LayoutPanel As TableLayoutPanel
    Friend WithEvents RightPanel As Panel
    Friend WithEvents ActionButton As Button
    Friend WithEvents XAxisSelector As ComboBox
    Friend WithEvents YAxisSelector As ComboBox
    Friend WithEvents XAxisLabel As Label
    Friend WithEvents SampleCountBox As NumericUpDown
    Friend WithEvents SampleCountLabel As Label
    Friend WithEvents ToolBar As ToolStrip
    Friend WithEvents OpenButton As ToolStripButton
    Friend WithEvents RefreshButton As ToolStripButton
    Friend WithEvents MaxButton As ToolStripButton
    Friend WithEvents InterpolateButton As ToolStripButton
    Friend WithEvents FollowMapButton As ToolStripButton
    Friend WithEvents ExportAsDxfMenuItem As ToolStripMenuItem
    Friend WithEvents ToolbarSeparator As ToolStripSeparator
End Class
