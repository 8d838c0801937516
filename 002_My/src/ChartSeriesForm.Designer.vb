<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartSeriesForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MainChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents TertiaryButton As System.Windows.Forms.Button
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointIdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XValuesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YValuesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeriesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
