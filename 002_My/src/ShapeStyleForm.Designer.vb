<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShapeStyleForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LblHint As Label
    Friend WithEvents GridView As DataGridView
    Friend WithEvents KindColumn As DataGridViewTextBoxColumn
    Friend WithEvents ColorColumn As DataGridViewTextBoxColumn
    Friend WithEvents WidthColumn As DataGridViewTextBoxColumn
    Friend WithEvents StyleColumn As DataGridViewComboBoxColumn
    Friend WithEvents MarkerColumn As DataGridViewComboBoxColumn
    Friend WithEvents IntervalColumn As DataGridViewTextBoxColumn
    Friend WithEvents OffsetColumn As DataGridViewTextBoxColumn
    Friend WithEvents OrientColumn As DataGridViewComboBoxColumn
    Friend WithEvents FlipColumn As DataGridViewCheckBoxColumn
    Friend WithEvents BtnAddLine As Button
    Friend WithEvents BtnAddMarker As Button
    Friend WithEvents BtnRemove As Button
    Friend WithEvents BtnUp As Button
    Friend WithEvents BtnDown As Button
    Friend WithEvents GrpPreview As GroupBox
    Friend WithEvents PicPreview As PictureBox
    Friend WithEvents BtnOk As Button
    Friend WithEvents BtnCancel As Button
    Friend WithEvents ColorPicker As ColorDialog
End Class
