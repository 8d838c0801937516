<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChartReportForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReportChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents XValueLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Y1ValueLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Y2ValueLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents GridTab As System.Windows.Forms.TabPage
    Friend WithEvents SummaryTab As System.Windows.Forms.TabPage
    Friend WithEvents ReportGrid As System.Windows.Forms.DataGridView
    Friend WithEvents FirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FifthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SixthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SeventhColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GridMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportCsvMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
