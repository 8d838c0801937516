<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FileBatchForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FileGrid As System.Windows.Forms.DataGridView
    Friend WithEvents OptionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SettingLabel As System.Windows.Forms.Label
    Friend WithEvents SettingCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents ValueCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ColumnLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents ModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents SecondActionButton As System.Windows.Forms.Button
    Friend WithEvents GridMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddFromSgpItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddFilesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetValuesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncreaseDecreaseItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PlotDataItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CountBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents RemoveItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearItem As System.Windows.Forms.ToolStripMenuItem
End Class
