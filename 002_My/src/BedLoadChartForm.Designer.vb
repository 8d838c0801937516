<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BedLoadChartForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SeriesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SeriesTitleLabel As System.Windows.Forms.Label
    Friend WithEvents ValuesGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ResultChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartTitleLabel As System.Windows.Forms.Label
    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
    Friend WithEvents FirstInfoLabel As System.Windows.Forms.Label
    Friend WithEvents SecondInfoLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XValuesColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthComboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ChartContextMenu As System.Windows.Forms.ContextMenuStrip

    Friend WithEvents SetValuesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondSeriesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SetAllSameAsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BedMaterialMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BedLoadMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SuspendedLoadMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
