<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TableEditorForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents SaveWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RowMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddRowItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteRowItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CellMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CellCopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CellPasteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridData As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonLoad As System.Windows.Forms.Button
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents TextColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents CheckColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
