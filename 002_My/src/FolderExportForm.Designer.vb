<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FolderExportForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PathLabel As Label
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents StartButton As Button
    Friend WithEvents ExportProgress As ProgressBar
    Friend WithEvents OptionOneRadio As RadioButton
    Friend WithEvents OptionTwoRadio As RadioButton
    Friend WithEvents OptionThreeRadio As RadioButton
    Friend WithEvents StatusLabel As Label
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents ResultsGroup As GroupBox
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As DataGridViewTextBoxColumn
    Friend WithEvents FolderDialog As Ookii.Dialogs.WinForms.VistaFolderBrowserDialog
End Class
