<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EqResultsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents InputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FirstValueBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondValueBox As System.Windows.Forms.TextBox
    Friend WithEvents MeanGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MeanDrLabel As System.Windows.Forms.Label
    Friend WithEvents MeanErrLabel As System.Windows.Forms.Label
    Friend WithEvents Dr2Label As System.Windows.Forms.Label
    Friend WithEvents Dr2CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Err2Label As System.Windows.Forms.Label
    Friend WithEvents Err2CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PointsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ScoreGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PointValueLabel As System.Windows.Forms.Label
    Friend WithEvents PointCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents PScoreLabel As System.Windows.Forms.Label
    Friend WithEvents PScoreCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreLabel As System.Windows.Forms.Label
    Friend WithEvents ScoreCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents UpRangeLabel As System.Windows.Forms.Label
    Friend WithEvents UpRangeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DownRangeLabel As System.Windows.Forms.Label
    Friend WithEvents DownRangeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents CriticalLabel As System.Windows.Forms.Label
    Friend WithEvents CriticalCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents NewEqChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ResultChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartButton As System.Windows.Forms.Button
    Friend WithEvents TooltipLabel As System.Windows.Forms.Label
    Friend WithEvents TypeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents EqTypeLabel As System.Windows.Forms.Label
    Friend WithEvents EqTypeCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents FirstCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents SecondCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents DescriptionCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionBox As System.Windows.Forms.RichTextBox
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents ChartContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChartMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyChartMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportChartMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportExcelWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyGridMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearGridMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DataColumnA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumnB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumnC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents SummaryColumnA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YCalColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YObColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SummaryColumnB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LowColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HighColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents InputUnitBox As System.Windows.Forms.TextBox
    Friend WithEvents OutputUnitBox As System.Windows.Forms.TextBox
End Class
