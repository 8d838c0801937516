<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColumnMappingForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents SettingsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents RulesGrid As System.Windows.Forms.DataGridView
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents MappingGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MappingGrid As System.Windows.Forms.DataGridView

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents EditColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SourceColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DeleteColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents MoveUpColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents MoveDownColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents LabelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TargetColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpressionColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
