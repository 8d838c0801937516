<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimeSeriesForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InputGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents SourceGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ResultGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents SourceChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents OptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OptionsSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ResultChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NormalizeTemplateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetToDefaultMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetTimeSeriesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteRowsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChartContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportAsCsvMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultFirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultSecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourthMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents InterpolateMissingValuesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InterpolateDataMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EraseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChartSplitContainer As SplitContainer
    Friend WithEvents MainLayoutPanel As TableLayoutPanel
    Friend WithEvents FirstPanel As Panel
    Friend WithEvents SecondPanel As Panel
    Friend WithEvents ChartLayoutPanel As TableLayoutPanel
End Class
