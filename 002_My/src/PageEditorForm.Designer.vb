<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PageEditorForm
    Inherits System.Windows.Forms.Form

    'Erforderlich für den Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents FirstGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents TwelfthButton As System.Windows.Forms.Button
    Friend WithEvents SixteenthLabel As System.Windows.Forms.Label
    Friend WithEvents ThirteenthButton As System.Windows.Forms.Button
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ResultTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultComboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CategoryComboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents FirstActionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SecondActionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SecondTextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TenthActionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents OptionCheckBox As CheckBox
    Friend WithEvents PageContextMenu As ContextMenuStrip
    Friend WithEvents ContextFirstItem As ToolStripMenuItem
    Friend WithEvents ContextCheckItem As ToolStripMenuItem
    Friend WithEvents SaveToFileItem As ToolStripMenuItem
    Friend WithEvents ContextSeparator As ToolStripSeparator
End Class
