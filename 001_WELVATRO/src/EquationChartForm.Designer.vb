<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EquationChartForm
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstLabel2 As Label
    Friend WithEvents TitleLabel2 As Label
    Friend WithEvents SeventhButton2 As Button
    Friend WithEvents SecondButton2 As Button
    Friend WithEvents FirstButton2 As Button
    Friend WithEvents EqChart2 As DataVisualization.Charting.Chart
    Friend WithEvents ThirdDataGrid2 As DataGridView
    Friend WithEvents MethodTextBox2 As TextBox
    Friend WithEvents GroupTextBox2 As TextBox
    Friend WithEvents ActivateTextBox2 As TextBox
    Friend WithEvents SecondPictureBox2 As PictureBox
    Friend WithEvents ExportWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ContextMenu2 As ContextMenuStrip
    Friend WithEvents SecondMenuItem2 As ToolStripMenuItem
    Friend WithEvents FirstSeparator2 As ToolStripSeparator
    Friend WithEvents ThirdMenuItem2 As ToolStripMenuItem
    Friend WithEvents ExportChartMenuItem2 As ToolStripMenuItem
    Friend WithEvents NameTextBox2 As TextBox
    Friend WithEvents LayoutPanelOne2 As TableLayoutPanel
    Friend WithEvents LayoutPanelTwo2 As TableLayoutPanel
    Friend WithEvents LayoutPanelThree2 As TableLayoutPanel
    Friend WithEvents LayoutPanelFive2 As TableLayoutPanel
    Friend WithEvents ThirdButton2 As Button
    Friend WithEvents ChartSettingsMenuItem2 As ToolStripMenuItem
    Friend WithEvents ChartTypeComboBox2 As ToolStripComboBox
    Friend WithEvents SecondSeparator2 As ToolStripSeparator
    Friend WithEvents FirstDataGrid2 As DataGridView
    Friend WithEvents ColumnFive2 As DataGridViewTextBoxColumn
    Friend WithEvents ColumnFour2 As DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwo2 As DataGridViewTextBoxColumn
    Friend WithEvents LayoutPanelSix2 As TableLayoutPanel
    Friend WithEvents LayoutPanelFour2 As TableLayoutPanel
    Friend WithEvents DescriptionRichText2 As RichTextBox
    Friend WithEvents ThirdLabel2 As Label
    Friend WithEvents EquationTextBox2 As TextBox
    Friend WithEvents NnmTextBox2 As TextBox
    Friend WithEvents LayoutPanelSeven2 As TableLayoutPanel
    Friend WithEvents SecondDataGrid2 As DataGridView
    Friend WithEvents DataGridColumnThree2 As DataGridViewTextBoxColumn
    Friend WithEvents ParametersColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridColumnFour2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridColumnOne2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridColumnTwo2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridColumnFive2 As DataGridViewTextBoxColumn
    Friend WithEvents ShowLineChartMenuItem2 As ToolStripMenuItem
End Class
