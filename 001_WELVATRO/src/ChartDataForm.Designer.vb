<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartDataForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataChart As DataVisualization.Charting.Chart
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents RunButton As Button
    Friend WithEvents LayoutPanel As TableLayoutPanel
    Friend WithEvents RowContextMenu As ContextMenuStrip
    Friend WithEvents RearrangeMenuItem As ToolStripMenuItem
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As DataGridViewTextBoxColumn
End Class
