<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LagEstimateForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents TB_Open As ToolStripButton
    Friend WithEvents TB_Save As ToolStripButton
    Friend WithEvents TB_Pin As ToolStripButton
    Friend WithEvents GrpUp As GroupBox
    Friend WithEvents LblUpInfo As Label
    Friend WithEvents BtnUpData As Button
    Friend WithEvents CmbUpType As ComboBox
    Friend WithEvents LblUpType As Label
    Friend WithEvents GrpDown As GroupBox
    Friend WithEvents PnlLag As Panel
    Friend WithEvents NumLag As NumericUpDown
    Friend WithEvents LblLag As Label
    Friend WithEvents PnlKinematic As Panel
    Friend WithEvents LblKinematic As Label
    Friend WithEvents BtnLagEstimate As Button
    Friend WithEvents LblDt As Label
    Friend WithEvents NumDt As NumericUpDown
    Friend WithEvents CmbRouting As ComboBox
    Friend WithEvents LblRouting As Label
    Friend WithEvents LblDownInfo As Label
    Friend WithEvents BtnDownData As Button
    Friend WithEvents CmbDownType As ComboBox
    Friend WithEvents LblDownType As Label
    Friend WithEvents GrpOptions As GroupBox
    Friend WithEvents NumDelay As NumericUpDown
    Friend WithEvents LblDelay As Label
    Friend WithEvents NumStep As NumericUpDown
    Friend WithEvents LblStep As Label
    Friend WithEvents CmbOutside As ComboBox
    Friend WithEvents LblOutside As Label
    Friend WithEvents Chart1 As DataVisualization.Charting.Chart
    Friend WithEvents ChartMenu As ContextMenuStrip
    Friend WithEvents ExportChartToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyDataToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TrackTime As TrackBar
    Friend WithEvents BtnPrev As Button
    Friend WithEvents BtnPlay As Button
    Friend WithEvents BtnNext As Button
    Friend WithEvents LblTime As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents StatusMsg As ToolStripStatusLabel
    Friend WithEvents StatusHover As ToolStripStatusLabel
    Friend WithEvents PlayTimer As Timer
    Friend WithEvents ToolTip1 As ToolTip
End Class
