<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetupDownloadForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GeeKeyLabel As Label
    Friend WithEvents SetupGeeButton As Button
    Friend WithEvents FirstLabel As Label
    Friend WithEvents PolygonRadioButton As RadioButton
    Friend WithEvents ViewRadioButton As RadioButton
    Friend WithEvents FirstComboBox As ComboBox
    Friend WithEvents SecondComboBox As ComboBox
    Friend WithEvents SecondLabel As Label
    Friend WithEvents ThirdComboBox As ComboBox
    Friend WithEvents SixthLabel As Label
    Friend WithEvents FourthComboBox As ComboBox
    Friend WithEvents SeventhLabel As Label
    Friend WithEvents SecondTextBox As TextBox
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents FirstDatePicker As DateTimePicker
    Friend WithEvents FourthLabel As Label
    Friend WithEvents SecondDatePicker As DateTimePicker
    Friend WithEvents FifthLabel As Label
    Friend WithEvents NumericUpDown As NumericUpDown
    Friend WithEvents EighthLabel As Label
    Friend WithEvents ThirdTextBox As TextBox
    Friend WithEvents NinthLabel As Label
    Friend WithEvents CheckedListBox As CheckedListBox
    Friend WithEvents AddAsLabel As Label
    Friend WithEvents AddAsComboBox As ComboBox
    Friend WithEvents StatusLabel As Label
    Friend WithEvents DownloadButton As Button
    Friend WithEvents FirstButton As Button
    Friend WithEvents ThirdButton As Button
End Class
