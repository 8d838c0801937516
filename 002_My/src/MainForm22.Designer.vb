<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm22
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SecondGroupBox As GroupBox
    Friend WithEvents SecondButton As Button
    Friend WithEvents FirstButton As Button
    Friend WithEvents ScanWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ScanProgress As ProgressBar
    Friend WithEvents SecondContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddValueMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FifthGroupBox As GroupBox
    Friend WithEvents FirstCheckBox As CheckBox
    Friend WithEvents ThirdButton As Button
    Friend WithEvents FirstTextBox As TextBox
    Friend WithEvents FifthLabel As Label
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents FourthButton As Button
    Friend WithEvents SecondTextBox As TextBox
    Friend WithEvents FirstLabel As Label
    Friend WithEvents SecondCheckBox As CheckBox
    Friend WithEvents FifthButton As Button
    Friend WithEvents ThirdTextBox As TextBox
    Friend WithEvents SecondLabel As Label
    Friend WithEvents FirstPanel As Panel
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As DataGridViewTextBoxColumn
    Friend WithEvents ActionColumn As DataGridViewButtonColumn
    Friend WithEvents SixthColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents FourthTextBox As TextBox
    Friend WithEvents SixthButton As Button
    Friend WithEvents ThirdCheckBox As CheckBox
    Friend WithEvents SeventhButton As Button
    Friend WithEvents FifthTextBox As TextBox
    Friend WithEvents FourthLabel As Label
    Friend WithEvents FolderDialog As Ookii.Dialogs.WinForms.VistaFolderBrowserDialog
End Class
