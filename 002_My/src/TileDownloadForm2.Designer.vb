<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TileDownloadForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ZoomGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ZoomComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ZoomLabel As System.Windows.Forms.Label
    Friend WithEvents DownloadButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents DownloadWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SourceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents UseCacheCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseButton3 As System.Windows.Forms.Button
    Friend WithEvents FolderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FolderLabel As System.Windows.Forms.Label
    Friend WithEvents DownloadProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ProviderComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ProviderLabel As System.Windows.Forms.Label
    Friend WithEvents MinLatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MinLatLabel As System.Windows.Forms.Label
    Friend WithEvents MaxLatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxLatLabel As System.Windows.Forms.Label
    Friend WithEvents SecondRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FirstRadioButton As System.Windows.Forms.RadioButton

End Class
