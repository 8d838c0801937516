<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SedimentCalibrationForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents Filter2Text As System.Windows.Forms.Label
    Friend WithEvents FilterText As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents TtLabel As System.Windows.Forms.Label
    Friend WithEvents Label5Text As System.Windows.Forms.Label
    Friend WithEvents LogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents EquationChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents MeanDrLabel As System.Windows.Forms.Label
    Friend WithEvents Dr2Text As System.Windows.Forms.Label
    Friend WithEvents Label18Text As System.Windows.Forms.Label
    Friend WithEvents ResultsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PprText As System.Windows.Forms.Label
    Friend WithEvents Label16Text As System.Windows.Forms.Label
    Friend WithEvents NscText As System.Windows.Forms.Label
    Friend WithEvents Label13Text As System.Windows.Forms.Label
    Friend WithEvents UpRangeText As System.Windows.Forms.Label
    Friend WithEvents Label8Text As System.Windows.Forms.Label
    Friend WithEvents DownRangeText As System.Windows.Forms.Label
    Friend WithEvents Label7Text As System.Windows.Forms.Label
    Friend WithEvents CritText As System.Windows.Forms.Label
    Friend WithEvents Label4Text As System.Windows.Forms.Label
    Friend WithEvents Label3Text As System.Windows.Forms.Label
    Friend WithEvents Err2Text As System.Windows.Forms.Label
    Friend WithEvents Label9Text As System.Windows.Forms.Label
    Friend WithEvents PointText As System.Windows.Forms.Label
    Friend WithEvents Label10Text As System.Windows.Forms.Label
    Friend WithEvents Label6Text As System.Windows.Forms.Label
    Friend WithEvents RiverCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label11Text As System.Windows.Forms.Label
    Friend WithEvents Cal_mode As System.Windows.Forms.ComboBox
    Friend WithEvents SingleWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label12Text As System.Windows.Forms.Label
    Friend WithEvents DescriptionText As System.Windows.Forms.RichTextBox
    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SummaryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MinColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondGrid As System.Windows.Forms.DataGridView
    Friend WithEvents GridNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridComboColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdGrid As System.Windows.Forms.DataGridView
    Friend WithEvents GridCountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParametersColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridExtraColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1Text As System.Windows.Forms.Label
    Friend WithEvents ActivateBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupText As System.Windows.Forms.TextBox
    Friend WithEvents MethodText As System.Windows.Forms.TextBox
    Friend WithEvents OAlphaText As System.Windows.Forms.TextBox
    Friend WithEvents OFcnText As System.Windows.Forms.TextBox
    Friend WithEvents HAlphaText As System.Windows.Forms.TextBox
    Friend WithEvents HFcnText As System.Windows.Forms.TextBox
    Friend WithEvents SedimentsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PartCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label14Text As System.Windows.Forms.Label
    Friend WithEvents SeriesCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label15Text As System.Windows.Forms.Label
    Friend WithEvents DiameterCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label17Text As System.Windows.Forms.Label
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportChartMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnnTypeOutput As System.Windows.Forms.TextBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ChartSettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator2 As System.Windows.Forms.ToolStripSeparator
End Class
