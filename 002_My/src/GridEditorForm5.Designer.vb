<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GridEditorForm5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents ActionButton As Button
    Friend WithEvents GridMenu As ContextMenuStrip
    Friend WithEvents AddRowItem As ToolStripMenuItem
    Friend WithEvents DeleteRowsItem As ToolStripMenuItem
    Friend WithEvents ClearItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents CopyItem As ToolStripMenuItem
    Friend WithEvents PasteItem As ToolStripMenuItem
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As DataGridViewTextBoxColumn
    Friend WithEvents OptionCheckBox As CheckBox
    Friend WithEvents InputBox As TextBox
End Class
