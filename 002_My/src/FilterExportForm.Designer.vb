<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FilterExportForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents TitleLabel As Label
    Friend WithEvents ExportButton As Button
    Friend WithEvents StatusLabel As Label
    Friend WithEvents DateColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents FilterBox As ComboBox
    Friend WithEvents GridMenu As ContextMenuStrip
    Friend WithEvents CopyItem As ToolStripMenuItem
    Friend WithEvents ExportCsvItem As ToolStripMenuItem
    Friend WithEvents DatePicker As DateTimePicker
    Friend WithEvents OptionCheckBox As CheckBox
End Class
