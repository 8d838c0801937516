<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class RunForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer 
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ScanCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ChooseButton As System.Windows.Forms.Button
    Friend WithEvents SourceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents PauseButton As System.Windows.Forms.Button
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents MainGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents ResultGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents WidthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents TypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents FormatCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FormatLabel As System.Windows.Forms.Label
    Friend WithEvents Scanner As System.ComponentModel.BackgroundWorker
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents HeightUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents DelayLabel As System.Windows.Forms.Label
    Friend WithEvents DelayCheck As System.Windows.Forms.CheckBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents Exporter As System.ComponentModel.BackgroundWorker
End Class
