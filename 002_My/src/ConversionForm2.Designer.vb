<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConversionForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptionsGroupBox As GroupBox
    Friend WithEvents EnableCheckBox As CheckBox
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents InputTextBox As TextBox
    Friend WithEvents InputLabel As Label
    Friend WithEvents BrowseButton As Button
    Friend WithEvents StartButton As Button
    Friend WithEvents MainGroupBox As GroupBox
    Friend WithEvents SourceComboBox As ComboBox
    Friend WithEvents SourceLabel As Label
    Friend WithEvents TargetComboBox As ComboBox
    Friend WithEvents TargetLabel As Label
    Friend WithEvents ConversionWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressIndicator As ProgressBar
    Friend WithEvents CountUpDown As NumericUpDown
    Friend WithEvents CountLabel As Label
End Class
