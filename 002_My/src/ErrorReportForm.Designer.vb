<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorReportForm
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReportGridView As DataGridView
    Friend WithEvents ExportButton As Button
    Friend WithEvents ErrorIdColumn As DataGridViewTextBoxColumn
    Friend WithEvents ErrorTextColumn As DataGridViewTextBoxColumn
    Friend WithEvents ErrorCountColumn As DataGridViewTextBoxColumn
    Friend WithEvents ErrorSourceColumn As DataGridViewTextBoxColumn
    Friend WithEvents ErrorTimeColumn As DataGridViewTextBoxColumn
    Friend WithEvents ToolbarPanel As Panel
    Friend WithEvents TotalCaptionLabel As Label
    Friend WithEvents TotalErrorLabel As Label
    Friend WithEvents MaxCaptionLabel As Label
    Friend WithEvents MaxErrorLabel As Label
    Friend WithEvents ResetButton As Button
    Friend WithEvents StatusLabel As Label
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents ExportCsvMenuItem As ToolStripMenuItem
End Class
