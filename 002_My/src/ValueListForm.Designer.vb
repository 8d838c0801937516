<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ValueListForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RowContextMenu As ContextMenuStrip
    Friend WithEvents RefreshMenuItem As ToolStripMenuItem
End Class
