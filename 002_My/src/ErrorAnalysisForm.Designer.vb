<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorAnalysisForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnFive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PrimaryLabel As System.Windows.Forms.Label
    Friend WithEvents ButtonSeven As System.Windows.Forms.Button
    Friend WithEvents GroupBoxTwelve As System.Windows.Forms.GroupBox
    Friend WithEvents MeanDRLabel As System.Windows.Forms.Label
    Friend WithEvents MeanErrLabel As System.Windows.Forms.Label
    Friend WithEvents MaxErrorLabel As System.Windows.Forms.Label
    Friend WithEvents LabelEighteen As System.Windows.Forms.Label
    Friend WithEvents TotalErrorLabel As System.Windows.Forms.Label
    Friend WithEvents LabelFifteen As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSeven As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonTwo As System.Windows.Forms.Button
    Friend WithEvents ButtonOne As System.Windows.Forms.Button
    Friend WithEvents SecondGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ThirdGrid As System.Windows.Forms.DataGridView
    Friend WithEvents LabelThree As System.Windows.Forms.Label
    Friend WithEvents DescriptionBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ThirdTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParametersColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HFcnBox As System.Windows.Forms.TextBox
    Friend WithEvents HAlphaBox As System.Windows.Forms.TextBox
    Friend WithEvents OAlphaBox As System.Windows.Forms.TextBox
    Friend WithEvents OFcnBox As System.Windows.Forms.TextBox
    Friend WithEvents NMethodBox As System.Windows.Forms.TextBox
    Friend WithEvents NGroupBox As System.Windows.Forms.TextBox
    Friend WithEvents NActivateBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrorChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LabelTwo As System.Windows.Forms.Label
    Friend WithEvents QErrLabel As System.Windows.Forms.Label
    Friend WithEvents LabelFive As System.Windows.Forms.Label
    Friend WithEvents ValueListBox As System.Windows.Forms.ListBox
    Friend WithEvents ResultChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChartPanel As System.Windows.Forms.Panel
    Friend WithEvents Total0Label As System.Windows.Forms.Label
    Friend WithEvents LabelEight As System.Windows.Forms.Label
    Friend WithEvents PointLabel As System.Windows.Forms.Label
    Friend WithEvents Total1Label As System.Windows.Forms.Label
    Friend WithEvents LabelTwelve As System.Windows.Forms.Label
    Friend WithEvents ErrLabel As System.Windows.Forms.Label
    Friend WithEvents LowerPanel As System.Windows.Forms.Panel
    Friend WithEvents PreviewBox As System.Windows.Forms.PictureBox
    Friend WithEvents Total2Label As System.Windows.Forms.Label
    Friend WithEvents LabelSix As System.Windows.Forms.Label
    Friend WithEvents R2Label As System.Windows.Forms.Label
    Friend WithEvents SkmChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents OutputTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelFour As System.Windows.Forms.Label
    Friend WithEvents LabelSeven As System.Windows.Forms.Label
    Friend WithEvents ChartMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportChartItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelTen As System.Windows.Forms.Label
    Friend WithEvents PointTextLabel As System.Windows.Forms.Label
    Friend WithEvents GridMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChartComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ButtonThree As System.Windows.Forms.Button
    Friend WithEvents ButtonFour As System.Windows.Forms.Button
    Friend WithEvents ChartSettingsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorTwo As System.Windows.Forms.ToolStripSeparator
End Class
