<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ExportRangeForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelGeeKey As Label
    Friend WithEvents ButtonSetupGee As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents RadioButtonPolygon As RadioButton
    Friend WithEvents RadioButtonView As RadioButton
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Button4 As Button
    Friend WithEvents LabelInfo As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents CheckedListBox1 As CheckedListBox
    Friend WithEvents LabelFrom As Label
    Friend WithEvents DateTimePickerStart As DateTimePicker
    Friend WithEvents LabelTo As Label
    Friend WithEvents DateTimePickerEnd As DateTimePicker
    Friend WithEvents LabelMode As Label
    Friend WithEvents ComboBoxMode As ComboBox
    Friend WithEvents LabelAddAs As Label
    Friend WithEvents ComboBoxAddAs As ComboBox
    Friend WithEvents LabelStatus As Label
    Friend WithEvents ButtonDownload As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
End Class
