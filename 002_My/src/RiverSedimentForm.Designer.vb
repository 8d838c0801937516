<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RiverSedimentForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TTLabel As Label
    Friend WithEvents CaptionLabel5 As Label
    Friend WithEvents LogoPictureBox As PictureBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents StartButton As Button
    Friend WithEvents ResultChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents SecondButton As Button
    Friend WithEvents MeanDRLabel As Label
    Friend WithEvents Dr2Label As Label
    Friend WithEvents CaptionLabel18 As Label
    Friend WithEvents ResultsGroupBox As GroupBox
    Friend WithEvents PprLabel As Label
    Friend WithEvents CaptionLabel16 As Label
    Friend WithEvents NscLabel As Label
    Friend WithEvents CaptionLabel13 As Label
    Friend WithEvents UpRangeLabel As Label
    Friend WithEvents CaptionLabel8 As Label
    Friend WithEvents DownRangeLabel As Label
    Friend WithEvents CaptionLabel7 As Label
    Friend WithEvents CriticalLabel As Label
    Friend WithEvents CaptionLabel4 As Label
    Friend WithEvents CaptionLabel3 As Label
    Friend WithEvents Err2Label As Label
    Friend WithEvents CaptionLabel9 As Label
    Friend WithEvents PointLabel As Label
    Friend WithEvents CaptionLabel10 As Label
    Friend WithEvents CaptionLabel6 As Label
    Friend WithEvents RiverComboBox As ComboBox
    Friend WithEvents CaptionLabel11 As Label
    Friend WithEvents Cal_mode As ComboBox
    Friend WithEvents FirstWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CaptionLabel12 As Label
    Friend WithEvents DescriptionTextBox As RichTextBox
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents GridColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents GridColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ParametersGrid As DataGridView
    Friend WithEvents GridTextColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents GridComboColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents RangeGrid As DataGridView
    Friend WithEvents GridTextColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents ParametersColumn As DataGridViewTextBoxColumn
    Friend WithEvents GridTextColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents CaptionLabel1 As Label
    Friend WithEvents NActivateTextBox As TextBox
    Friend WithEvents NGroupTextBox As TextBox
    Friend WithEvents NMethodTextBox As TextBox
    Friend WithEvents OAlphaTextBox As TextBox
    Friend WithEvents OFcnTextBox As TextBox
    Friend WithEvents HAlphaTextBox As TextBox
    Friend WithEvents HFcnTextBox As TextBox
    Friend WithEvents SedimentsGroupBox As GroupBox
    Friend WithEvents PartComboBox As ComboBox
    Friend WithEvents CaptionLabel14 As Label
    Friend WithEvents CaptionLabel15 As Label
    Friend WithEvents DiameterComboBox As ComboBox
    Friend WithEvents CaptionLabel17 As Label
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ChartContextMenu As ContextMenuStrip
    Friend WithEvents ExportMenuItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents SecondMenuItem As ToolStripMenuItem
    Friend WithEvents ExportChartMenuItem As ToolStripMenuItem
    Friend WithEvents AnnTypeOutputTextBox As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents SecondWorker As System.ComponentModel.BackgroundWorker
End Class
