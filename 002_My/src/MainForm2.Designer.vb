<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBoxMode As GroupBox
    Friend WithEvents StartButton As Button
    Friend WithEvents CancelButton As Button
    Friend WithEvents WorkerThread As System.ComponentModel.BackgroundWorker
    Friend WithEvents GroupBoxOptions As GroupBox
    Friend WithEvents EnableCheckBox As CheckBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents PathCaptionLabel As Label
    Friend WithEvents ProgressIndicator As ProgressBar
    Friend WithEvents FormatComboBox As ComboBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents ModeRadioOne As RadioButton
    Friend WithEvents StatusLabel As Label
    Friend WithEvents ModeRadioThree As RadioButton
    Friend WithEvents ModeRadioTwo As RadioButton
End Class
