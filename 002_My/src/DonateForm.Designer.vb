<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DonateForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnDonate As Button
    Friend WithEvents AsciiNumberLabel As Label
    Friend WithEvents CaptionLabel As Label
    Friend WithEvents ItemListView As ListView
    Friend WithEvents NameHeader As ColumnHeader
    Friend WithEvents IconList As ImageList
    Friend WithEvents ItemMenu As ContextMenuStrip
    Friend WithEvents CopyItem As ToolStripMenuItem
End Class
