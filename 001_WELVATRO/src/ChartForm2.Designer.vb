<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartForm2
    Inherits System.Windows.Forms.Form

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents EqChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CheckColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChartContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChartTypeBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ChartSettingsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowLineChartItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportChartItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddRowsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveRowsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetAsTrainItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetAsTestItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetValueItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RedrawChartItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ActionButton As System.Windows.Forms.Button
End Class
