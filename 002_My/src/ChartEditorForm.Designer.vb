<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartEditorForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents TertiaryButton As System.Windows.Forms.Button
    Friend WithEvents Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FifthButton As System.Windows.Forms.Button
    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents PartSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetValuesItem As ToolStripMenuItem
    Friend WithEvents PointIdColumn As DataGridViewTextBoxColumn
    Friend WithEvents XValuesColumn As DataGridViewTextBoxColumn
    Friend WithEvents YValuesColumn As DataGridViewTextBoxColumn
    Friend WithEvents SeriesColumn As DataGridViewComboBoxColumn
End Class
