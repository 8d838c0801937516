<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DownloadForm2
    Inherits System.Windows.Forms.Form

    Friend WithEvents KeyLabel As Label
    Friend WithEvents SetupButton As Button
    Friend WithEvents SourceLabel As Label
    Friend WithEvents PolygonRadioButton As RadioButton
    Friend WithEvents ViewRadioButton As RadioButton
    Friend WithEvents CollectionComboBox As ComboBox
    Friend WithEvents ProductComboBox As ComboBox
    Friend WithEvents ProductLabel As Label
    Friend WithEvents ResolutionComboBox As ComboBox
    Friend WithEvents RefreshButton As Button
    Friend WithEvents InfoLabel As Label
    Friend WithEvents FromLabel As Label
    Friend WithEvents StartDatePicker As DateTimePicker
    Friend WithEvents ToLabel As Label
    Friend WithEvents EndDatePicker As DateTimePicker
    Friend WithEvents UtcLabel As Label
    Friend WithEvents UtcNumericUpDown As NumericUpDown
    Friend WithEvents StepLabel As Label
    Friend WithEvents StepComboBox As ComboBox
    Friend WithEvents CrsLabel As Label
    Friend WithEvents CrsComboBox As ComboBox
    Friend WithEvents CellLabel As Label
    Friend WithEvents CellNumericUpDown As NumericUpDown
    Friend WithEvents ResampleLabel As Label
    Friend WithEvents ResampleComboBox As ComboBox
    Friend WithEvents SummaryLabel As Label
    Friend WithEvents FolderLabel As Label
    Friend WithEvents FolderTextBox As TextBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents NameLabel As Label
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents FormatsLabel As Label
    Friend WithEvents SgpCheckBox As CheckBox
    Friend WithEvents AccumCheckBox As CheckBox
    Friend WithEvents ResultsCheckBox As CheckBox
    Friend WithEvents MapsGroupBox As GroupBox
    Friend WithEvents MapsCheckedListBox As CheckedListBox
    Friend WithEvents AddAsLabel As Label
    Friend WithEvents AddAsComboBox As ComboBox
    Friend WithEvents AddMapsButton As Button
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents StatusLabel As Label
    Friend WithEvents StatsButton As Button
    Friend WithEvents DownloadButton As Button
    Friend WithEvents CancelButton As Button
End Class
