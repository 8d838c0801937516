<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm3
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainListView As ListView
    Friend WithEvents MainNameColumn As ColumnHeader
    Friend WithEvents MainSizeColumn As ColumnHeader
    Friend WithEvents SmallImages As ImageList
    Friend WithEvents StatusLabel As Label
    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents LoadWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents TitleLabel As Label
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents RefreshMenuItem As ToolStripMenuItem
    Friend WithEvents SecondaryListView As ListView
    Friend WithEvents SecondaryThirdColumn As ColumnHeader
    Friend WithEvents CountLabel As Label
    Friend WithEvents SplitContainer As SplitContainer
    Friend WithEvents LargeImages As ImageList
    Friend WithEvents FirstDataColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents SecondDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdDataColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents FourthDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents FifthDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents SixthDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents SeventhDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents EighthDataColumn As DataGridViewTextBoxColumn
    Friend WithEvents ActionButton As Button
End Class
