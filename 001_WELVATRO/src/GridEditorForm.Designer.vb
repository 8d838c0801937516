<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GridEditorForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridView As System.Windows.Forms.DataGridView
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents RowContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddRowItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteRowsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportCsvItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
