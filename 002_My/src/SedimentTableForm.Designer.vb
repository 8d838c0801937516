<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SedimentTableForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SedimentGrid As Windows.Forms.DataGridView
    Friend WithEvents RowContextMenu As Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteSeparator As Windows.Forms.ToolStripSeparator
    Friend WithEvents SetValuesItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents MultiplyItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncreaseDecreaseItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetTransportItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransportSeparator As Windows.Forms.ToolStripSeparator
    Friend WithEvents AddRowSelectedItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteRowSelectedItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectedRowSeparator As Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteRowItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRowItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridSeparator As Windows.Forms.ToolStripSeparator
    Friend WithEvents ApplyButton As Windows.Forms.Button
    Friend WithEvents FirstColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonColumn As Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents FifthColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SixthColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As Windows.Forms.DataGridViewTextBoxColumn
End Class
