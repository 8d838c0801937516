<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ElevationDepthForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ElevationDepthCombo As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents GetMissingValuesFromDEMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FixElevationsDepthsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EraseSelectedValuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents SetValuesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MultiplyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents IncreaseDecreaseToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents InterpolateMissingValuesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InterpolateDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AlongLineRowsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UsingMinimumToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UsingMaximumToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents AlongCrossSectionColumnsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LblXY As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStripChartCS As ContextMenuStrip
    Friend WithEvents PlotDEMToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ZoomToLineToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents AutoFitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AutoFitToWindowToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AutoFitToHeaderCellsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
End Class
