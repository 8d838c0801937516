<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RiverSelectionForm
    Inherits System.Windows.Forms.Form

    'Обязательно для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents FilterGroup As GroupBox
    Friend WithEvents ExportButton As Button
    Friend WithEvents SectionComboBox As ComboBox
    Friend WithEvents SectionLabel As Label
    Friend WithEvents RiverComboBox As ComboBox
    Friend WithEvents CountLabel As Label
    Friend WithEvents LoadButton As Button
    Friend WithEvents SaveButton As Button
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RowMenu As ContextMenuStrip
    Friend WithEvents MarkSelectedItem As ToolStripMenuItem
    Friend WithEvents UnmarkSelectedItem As ToolStripMenuItem
    Friend WithEvents SelectColumn As DataGridViewCheckBoxColumn
    Friend WithEvents IdColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As DataGridViewTextBoxColumn
    Friend WithEvents NoteColumn As DataGridViewTextBoxColumn
    Friend WithEvents River_Name As DataGridViewTextBoxColumn
    Friend WithEvents Section_Name As DataGridViewTextBoxColumn
    Friend WithEvents PageColumn As DataGridViewTextBoxColumn
    Friend WithEvents LengthColumn As DataGridViewTextBoxColumn
    Friend WithEvents WidthColumn As DataGridViewTextBoxColumn
    Friend WithEvents DepthColumn As DataGridViewTextBoxColumn
    Friend WithEvents AreaColumn As DataGridViewTextBoxColumn
    Friend WithEvents VolumeColumn As DataGridViewTextBoxColumn
    Friend WithEvents CountComboBox As ComboBox
    Friend WithEvents RiverLabel As Label
End Class
