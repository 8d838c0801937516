<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileExportForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SearchTextBox As TextBox
    Friend WithEvents SearchLabel As Label
    Friend WithEvents SelectButton As Button
    Friend WithEvents GroupBoxFiles As GroupBox
    Friend WithEvents FileListBox As CheckedListBox
    Friend WithEvents ClearSelectionButton As Button
    Friend WithEvents TargetCrsComboBox As ComboBox
    Friend WithEvents CrsLabel As Label
    Friend WithEvents IncludeSubfoldersCheckBox As CheckBox
    Friend WithEvents FolderLabel As Label
    Friend WithEvents DepthNumericUpDown As NumericUpDown
    Friend WithEvents OverwriteCheckBox As CheckBox
    Friend WithEvents GroupBoxOutput As GroupBox
    Friend WithEvents VerifyCheckBox As CheckBox
    Friend WithEvents OutputLabel As Label
    Friend WithEvents OpenFolderButton As Button
    Friend WithEvents OutputTextBox As TextBox
    Friend WithEvents ExportButton As Button
    Friend WithEvents AbortButton As Button
    Friend WithEvents ExportProgressBar As ProgressBar
    Friend WithEvents CountLabel As Label
    Friend WithEvents ExportWorkerThread As System.ComponentModel.BackgroundWorker
    Friend WithEvents FolderDialog As Ookii.Dialogs.WinForms.VistaFolderBrowserDialog
    Friend WithEvents ContextMenu As ContextMenuStrip
    Friend WithEvents SelectAllItem As ToolStripMenuItem
    Friend WithEvents DeselectAllItem As ToolStripMenuItem
End Class
