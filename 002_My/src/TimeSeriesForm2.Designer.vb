<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimeSeriesForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DatePicker As DateTimePicker
    Friend WithEvents TitleLabel As Label
    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents StatusLabel As Label
    Friend WithEvents SeriesBox As ComboBox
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
    Friend WithEvents SetTimeSeriesItem As ToolStripMenuItem
    Friend WithEvents TopSeparator As ToolStripSeparator
    Friend WithEvents LoadSgpFileItem As ToolStripMenuItem
End Class
