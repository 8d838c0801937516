<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RowEditorForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents RowGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents GridMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddRowsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteRowsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetRowsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeyColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
