<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FolderScanForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ScanWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents RecursiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PatternTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PatternLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents FolderDialog As Ookii.Dialogs.WinForms.VistaFolderBrowserDialog
End Class
