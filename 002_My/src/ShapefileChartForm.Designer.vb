<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShapefileChartForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents StatusLabel As ToolStripStatusLabel
    Friend WithEvents MainTabs As TabControl
    Friend WithEvents FirstTab As TabPage
    Friend WithEvents SecondTab As TabPage
    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents CopyItem As ToolStripMenuItem
    Friend WithEvents LayerSelector As ComboBox
    Friend WithEvents ChartContextMenu As ContextMenuStrip
    Friend WithEvents ShowPointerItem As ToolStripMenuItem
    Friend WithEvents ComputeDerivativeItem As ToolStripMenuItem
    Friend WithEvents RefreshItem As ToolStripMenuItem
    Friend WithEvents DataChart As DataVisualization.Charting.Chart
    Friend WithEvents CoordinateLabel As ToolStripStatusLabel
    Friend WithEvents ExportChartItem As ToolStripMenuItem
    Friend WithEvents ExportCsvItem As ToolStripMenuItem
    Friend WithEvents MainToolStrip As ToolStrip
    Friend WithEvents OpenButton As ToolStripButton
    Friend WithEvents ZoomButton As ToolStripButton
End Class
