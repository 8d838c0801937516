<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ReportChartForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryDataGrid As DataGridView
    Friend WithEvents CommandButton5 As Button
    Friend WithEvents CommandButton4 As Button
    Friend WithEvents CommandButton1 As Button
    Friend WithEvents CommandButton2 As Button
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents SecondaryDataGrid As DataGridView
    Friend WithEvents SeriesGroup As GroupBox
    Friend WithEvents ResultChart As DataVisualization.Charting.Chart
    Friend WithEvents LoadWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents CutItem As ToolStripMenuItem
    Friend WithEvents CopyItem As ToolStripMenuItem
    Friend WithEvents PasteItem As ToolStripMenuItem
    Friend WithEvents ChartContextMenu As ContextMenuStrip
    Friend WithEvents ChartMenuItem As ToolStripMenuItem
    Friend WithEvents TitleLabel As Label
    Friend WithEvents HeaderLabel2 As Label
    Friend WithEvents PeriodSelector As ComboBox
    Friend WithEvents UnitLabel38 As Label
    Friend WithEvents ValueBox As TextBox
    Friend WithEvents ValueLabel As Label
    Friend WithEvents CommandButton3 As Button
    Friend WithEvents GridColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents HeaderLabel4 As Label
    Friend WithEvents MenuSeparator1 As ToolStripSeparator
    Friend WithEvents SetValueItem As ToolStripMenuItem
    Friend WithEvents LogoBox As PictureBox
    Friend WithEvents CommandButton6 As Button
    Friend WithEvents SeriesColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents SeriesColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents PasteChartItem As ToolStripMenuItem
    Friend WithEvents YearBox As TextBox
    Friend WithEvents MonthBox As TextBox
    Friend WithEvents DayBox As TextBox
    Friend WithEvents HeaderLabel5 As Label
    Friend WithEvents HeaderLabel6 As Label
    Friend WithEvents HeaderLabel7 As Label
    Friend WithEvents HeaderLabel8 As Label
    Friend WithEvents TimeBox As MaskedTextBox
End Class
