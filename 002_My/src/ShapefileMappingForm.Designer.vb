<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ShapefileMappingForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents SecondButton As Button
    Friend WithEvents FirstButton As Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents ShapeGrid As DataGridView
    Friend WithEvents SourceGroup As GroupBox
    Friend WithEvents TargetGroup As GroupBox
    Friend WithEvents FieldGrid As DataGridView
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As DataGridViewComboBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents ChoiceColumn As DataGridViewComboBoxColumn
    Friend WithEvents NoteColumn As DataGridViewTextBoxColumn
    Friend WithEvents GridMenu As ContextMenuStrip
    Friend WithEvents AddItem As ToolStripMenuItem
    Friend WithEvents DeleteItem As ToolStripMenuItem
    Friend WithEvents ListMenu As ContextMenuStrip
    Friend WithEvents OpenItem As ToolStripMenuItem
    Friend WithEvents SaveItem As ToolStripMenuItem
    Friend WithEvents FilterGroup As GroupBox
    Friend WithEvents LayerCombo As ComboBox
    Friend WithEvents ApplyButton As Button
    Friend WithEvents FieldCombo As ComboBox
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents OverwriteCheck As CheckBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents PathBox As TextBox
    Friend WithEvents StatusLabel As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents ClearItem As ToolStripMenuItem
    Friend WithEvents CleanItem As ToolStripMenuItem
End Class
