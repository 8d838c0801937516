<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShapefileExportForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FieldsGroupBox As GroupBox
    Friend WithEvents SelectAllCheckBox As CheckBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents PathLabel As Label
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents OkButton As Button
    Friend WithEvents SettingsGroupBox As GroupBox
    Friend WithEvents KeyComboBox As ComboBox
    Friend WithEvents KeyLabel As Label
    Friend WithEvents ValueComboBox As ComboBox
    Friend WithEvents ValueLabel As Label
    Friend WithEvents LoadWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ExportProgressBar As ProgressBar
    Friend WithEvents OverwriteCheckBox As CheckBox
    Friend WithEvents ExtraButton As Button
    Friend WithEvents FilterTextBox As TextBox
    Friend WithEvents FilterLabel As Label
    Friend WithEvents DelimiterComboBox As ComboBox
    Friend WithEvents DelimiterLabel As Label
    Friend WithEvents SecondRadioButton As RadioButton
    Friend WithEvents FirstRadioButton As RadioButton
    Friend WithEvents RadioPanel As Panel
    Friend WithEvents SourceComboBox As ComboBox
    Friend WithEvents SourceLabel As Label
    Friend WithEvents TargetComboBox As ComboBox
    Friend WithEvents TargetLabel As Label
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents NameLabel As Label
    Friend WithEvents PrefixTextBox As TextBox
    Friend WithEvents SuffixTextBox As TextBox
    Friend WithEvents SuffixLabel As Label
    Friend WithEvents HeaderCheckBox As CheckBox
    Friend WithEvents LayerComboBox As ComboBox
End Class
