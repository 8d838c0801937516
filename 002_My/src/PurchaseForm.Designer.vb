<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PurchaseForm
    Inherits System.Windows.Forms.Form

    'Erforderlich für den Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SecondGroupBox As GroupBox
    Friend WithEvents FirstCheckBox As CheckBox
    Friend WithEvents ThirdButton As Button
    Friend WithEvents FirstTextBox As TextBox
    Friend WithEvents FifthLabel As Label
    Friend WithEvents SecondButton As Button
    Friend WithEvents FirstButton As Button
    Friend WithEvents FirstGroupBox As GroupBox
    Friend WithEvents FirstBackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents FirstProgressBar As ProgressBar
    Friend WithEvents FirstNumericUpDown As NumericUpDown
    Friend WithEvents SecondLabel As Label
    Friend WithEvents FirstDataGrid As DataGridView
    Friend WithEvents SixthButton As Button
    Friend WithEvents FifthButton As Button
    Friend WithEvents ThirdGroupBox As GroupBox
    Friend WithEvents ThirdComboBox As ComboBox
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents SeventhLabel As Label
    Friend WithEvents FifthComboBox As ComboBox
    Friend WithEvents SecondNumericUpDown As NumericUpDown
    Friend WithEvents FourthLabel As Label
    Friend WithEvents ThirdNumericUpDown As NumericUpDown
    Friend WithEvents SixthLabel As Label
    Friend WithEvents EighthLabel As Label
    Friend WithEvents FourthComboBox As ComboBox
    Friend WithEvents NinthLabel As Label
    Friend WithEvents TenthLabel As Label
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As DataGridViewComboBoxColumn
    Friend WithEvents ThirdTextBox As TextBox
    Friend WithEvents SecondTextBox As TextBox
End Class
