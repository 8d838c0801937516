<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AttributeTableForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CloseButton As Button
    Friend WithEvents ApplyButton As Button
    Friend WithEvents MappingGrid As DataGridView
    Friend WithEvents SourceColumn As DataGridViewTextBoxColumn
    Friend WithEvents ActionColumn As DataGridViewButtonColumn
    Friend WithEvents TargetColumn As DataGridViewComboBoxColumn
    Friend WithEvents NotesColumn As DataGridViewTextBoxColumn
End Class
