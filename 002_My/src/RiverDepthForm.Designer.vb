<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RiverDepthForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents DepthTitleLabel As System.Windows.Forms.Label
    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ResultsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SkmGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RiverLabel As System.Windows.Forms.Label
    Friend WithEvents SourceCombo1 As System.Windows.Forms.ComboBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FirstOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SecondOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents MethodGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MethodLabel As System.Windows.Forms.Label
    Friend WithEvents RiverCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ReportGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FourthOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ThirdOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents SecondCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents MoreButton As System.Windows.Forms.Button
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents GridMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChartMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SaveChartItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintChartItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RowMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteRowItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRowItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ExportWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ExportWorker3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CalDepthText As System.Windows.Forms.Label
    Friend WithEvents DepthLabel As System.Windows.Forms.Label
    Friend WithEvents WidthLabel As System.Windows.Forms.Label
    Friend WithEvents MaxHeightText As System.Windows.Forms.Label
    Friend WithEvents WideCanalText As System.Windows.Forms.Label
    Friend WithEvents CanalLabel As System.Windows.Forms.Label
    Friend WithEvents SkmChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ToolbarSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IdDetailsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DepthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WidthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CalculatedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ObservedColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DrColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Err As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LengthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents SecondaryChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents AccuracyMenu As ContextMenuStrip
    Friend WithEvents ClearAccuracyItem As ToolStripMenuItem
    Friend WithEvents AccuracyReportItem As ToolStripMenuItem
    Friend WithEvents AccuracySeparator As ToolStripSeparator
    Friend WithEvents AccuracySettingsItem As ToolStripMenuItem
End Class
