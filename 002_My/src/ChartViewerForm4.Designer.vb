Imports System.Windows.Forms.DataVisualization.Charting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class ChartViewerForm4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainToolStrip As ToolStrip
    Friend WithEvents CulvertLabel As ToolStripLabel
    Friend WithEvents CulvertSelector As ToolStripComboBox
    Friend WithEvents FirstSeparator As ToolStripSeparator
    Friend WithEvents ModeLabel As ToolStripLabel
    Friend WithEvents ModeSelector As ToolStripComboBox
    Friend WithEvents TimeUnitLabel As ToolStripLabel
    Friend WithEvents TimeUnitSelector As ToolStripComboBox
    Friend WithEvents SecondSeparator As ToolStripSeparator
    Friend WithEvents BandsToggle As ToolStripButton
    Friend WithEvents RefLinesToggle As ToolStripButton
    Friend WithEvents FollowMapToggle As ToolStripButton
    Friend WithEvents ThirdSeparator As ToolStripSeparator
    Friend WithEvents RefreshItem As ToolStripButton
    Friend WithEvents AutoRefreshToggle As ToolStripButton
    Friend WithEvents PinToggle As ToolStripButton
    Friend WithEvents SplitPanel As SplitContainer
    Friend WithEvents SummaryView As ListView
    Friend WithEvents NameHeader As ColumnHeader
    Friend WithEvents ValueHeader As ColumnHeader
    Friend WithEvents SummaryContextMenu As ContextMenuStrip
    Friend WithEvents CopySummaryItem As ToolStripMenuItem
    Friend WithEvents ViewTabs As TabControl
    Friend WithEvents ChartTab As TabPage
    Friend WithEvents ChartView As Chart
    Friend WithEvents ChartContextMenu As ContextMenuStrip
    Friend WithEvents ResetZoomItem As ToolStripMenuItem
    Friend WithEvents SeriesMenuEntry As ToolStripMenuItem
    Friend WithEvents FourthSeparator As ToolStripSeparator
    Friend WithEvents CopyChartItem As ToolStripMenuItem
    Friend WithEvents ExportChartItem As ToolStripMenuItem
    Friend WithEvents TableTab As TabPage
    Friend WithEvents DataTable As DataGridView
    Friend WithEvents TableContextMenu As ContextMenuStrip
    Friend WithEvents CopyTableItem As ToolStripMenuItem
    Friend WithEvents ExportCsvItem As ToolStripMenuItem
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents StatusMessage As ToolStripStatusLabel
    Friend WithEvents StatusDetail As ToolStripStatusLabel
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
End Class
