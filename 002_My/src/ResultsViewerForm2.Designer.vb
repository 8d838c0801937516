<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ResultsViewerForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TitleLabel As Label
    Friend WithEvents ImagePreview As PictureBox
    Friend WithEvents Grid2 As DataGridView
    Friend WithEvents Grid3 As DataGridView
    Friend WithEvents Grid1 As DataGridView
    Friend WithEvents Label3 As Label
    Friend WithEvents DescriptionText As RichTextBox
    Friend WithEvents Button7 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Grid4 As DataGridView
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents AnnTypeOutput As TextBox
    Friend WithEvents NActivate As TextBox
    Friend WithEvents NGroup As TextBox
    Friend WithEvents NMethod As TextBox
    Friend WithEvents OAlpha As TextBox
    Friend WithEvents OFcn As TextBox
    Friend WithEvents HAlpha As TextBox
    Friend WithEvents HFcn As TextBox
    Friend WithEvents GroupBox12 As GroupBox
    Friend WithEvents Panel0 As Panel
    Friend WithEvents Total2 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents R2Text As Label
    Friend WithEvents Total0 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents PointText As Label
    Friend WithEvents Total1 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents ErrorText As Label
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents ListBox2 As ListBox
    Friend WithEvents Chart2 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label4 As Label
    Friend WithEvents TtLabel As Label
    Friend WithEvents Chart0 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ExtraColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents ParametersColumn As DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ComboColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents ExtraColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents ExportMenuItem2 As ToolStripMenuItem
    Friend WithEvents GridSeparator1 As ToolStripSeparator
    Friend WithEvents ExportChartMenuItem As ToolStripMenuItem
    Friend WithEvents ChartContextMenu As ContextMenuStrip
    Friend WithEvents MenuItem1 As ToolStripMenuItem
    Friend WithEvents Separator2 As ToolStripSeparator
    Friend WithEvents MenuItem3 As ToolStripMenuItem
    Friend WithEvents Separator3 As ToolStripSeparator
    Friend WithEvents ZoomComboBox As ToolStripComboBox
    Friend WithEvents ChartSettingsMenuItem As ToolStripMenuItem
    Friend WithEvents Button4 As Button
End Class
