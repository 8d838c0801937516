<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RasterTimeSeriesForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProcessingGroup2 As GroupBox
    Friend WithEvents OverwriteCheck2 As CheckBox
    Friend WithEvents BrowseButton2 As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents PathLabel2 As Label
    Friend WithEvents RemoveButton2 As Button
    Friend WithEvents AddButton2 As Button
    Friend WithEvents RastersGroup2 As GroupBox
    Friend WithEvents VariableComboBox2 As ComboBox
    Friend WithEvents VariableLabel As Label
    Friend WithEvents LoadWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents LoadProgressBar2 As ProgressBar
    Friend WithEvents IntervalNumeric2 As NumericUpDown
    Friend WithEvents IntervalLabel As Label
    Friend WithEvents ShowAllCheck2 As CheckBox
    Friend WithEvents RasterGrid2 As DataGridView
    Friend WithEvents DateComboBox2 As ComboBox
    Friend WithEvents DateLabel2 As Label
    Friend WithEvents GridContextMenu2 As ContextMenuStrip
    Friend WithEvents AddSingleRasterMenuItem2 As ToolStripMenuItem
    Friend WithEvents RemoveRasterMenuItem2 As ToolStripMenuItem
    Friend WithEvents MenuSeparator2 As ToolStripSeparator
    Friend WithEvents FillByTimeSeriesMenuItem2 As ToolStripMenuItem
    Friend WithEvents ClearMenuItem2 As ToolStripMenuItem
    Friend WithEvents PathColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents RemoveColumn2 As DataGridViewButtonColumn
    Friend WithEvents SelectColumn2 As DataGridViewCheckBoxColumn
    Friend WithEvents AddRastersMenuItem2 As ToolStripMenuItem
End Class
