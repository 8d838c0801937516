<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WaterSurfaceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HeaderLabel As Label
    Friend WithEvents UpVariableCombo As ComboBox
    Friend WithEvents UpTrackBar As TrackBar
    Friend WithEvents UpGroup As GroupBox
    Friend WithEvents UpMinText As TextBox
    Friend WithEvents UpMinLabel As Label
    Friend WithEvents UpMaxText As TextBox
    Friend WithEvents UpMaxLabel As Label
    Friend WithEvents DownGroup As GroupBox
    Friend WithEvents DownMinText As TextBox
    Friend WithEvents DownTrackBar As TrackBar
    Friend WithEvents DownLabel As Label
    Friend WithEvents DownMaxText As TextBox
    Friend WithEvents VariableLabel As Label
    Friend WithEvents DownVariableCombo As ComboBox
    Friend WithEvents UpCountLabel As Label
    Friend WithEvents UpNumeric As NumericUpDown
    Friend WithEvents DownNumeric As NumericUpDown
    Friend WithEvents ApplyButton As Button
    Friend WithEvents CancelButton As Button
    Friend WithEvents SlUpText As TextBox
    Friend WithEvents SlUpLabel As Label
    Friend WithEvents SlDownLabel As Label
    Friend WithEvents SlDownText As TextBox
    Friend WithEvents ThresholdLabel As Label
    Friend WithEvents ThresholdHintLabel As Label
    Friend WithEvents ShowExtentCheck As CheckBox
    Friend WithEvents AddSurfaceCheck As CheckBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents UpSurfaceLabel As Label
    Friend WithEvents DownSurfaceLabel As Label
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ShowExtentButton As ToolStripButton
    Friend WithEvents AddSurfaceButton As ToolStripButton
    Friend WithEvents ToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusMessageLabel As ToolStripStatusLabel
    Friend WithEvents StatusPositionLabel As ToolStripStatusLabel
    Friend WithEvents StatusExtraLabel As ToolStripStatusLabel
    Friend WithEvents ChartSeriesCombo As ComboBox
    Friend WithEvents FlowChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartContextMenu As ContextMenuStrip
    Friend WithEvents ExportChartMenuItem As ToolStripMenuItem
    Friend WithEvents CopyDataMenuItem As ToolStripMenuItem
    Friend WithEvents AnalyzeButton As Button
    Friend WithEvents CloseButton As Button
    Friend WithEvents CrossSectionMenuItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents ExportButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents EdgeLabel As Label
    Friend WithEvents EdgeNumeric As NumericUpDown
End Class
