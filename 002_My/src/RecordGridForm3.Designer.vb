<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordGridForm3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ActionButton As Button
    Friend WithEvents SecondaryGrid As DataGridView
    Friend WithEvents SecondaryColumnThree As DataGridViewTextBoxColumn
    Friend WithEvents ColumnFive As DataGridViewTextBoxColumn
    Friend WithEvents SecondaryColumnFour As DataGridViewTextBoxColumn
    Friend WithEvents PrimaryGrid As DataGridView
    Friend WithEvents ColumnTwo As DataGridViewTextBoxColumn
    Friend WithEvents ColumnThree As DataGridViewTextBoxColumn
    Friend WithEvents ColumnFour As DataGridViewTextBoxColumn
    Friend WithEvents ContextMenu As ContextMenuStrip
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents SecondaryContextMenu As ContextMenuStrip
    Friend WithEvents MenuItemOne As ToolStripMenuItem
End Class
