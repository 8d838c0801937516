<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FolderOptionsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstButton As Windows.Forms.Button
    Friend WithEvents ThirdButton As Windows.Forms.Button
    Friend WithEvents SecondButton As Windows.Forms.Button
    Friend WithEvents FirstLabel As Windows.Forms.Label
    Friend WithEvents FirstGroupBox As Windows.Forms.GroupBox
    Friend WithEvents ThirdLabel As Windows.Forms.Label
    Friend WithEvents ProgressBar As Windows.Forms.ProgressBar
    Friend WithEvents SecondCheckBox As Windows.Forms.CheckBox
    Friend WithEvents FourthButton As Windows.Forms.Button
    Friend WithEvents FirstTextBox As Windows.Forms.TextBox
    Friend WithEvents FifthLabel As Windows.Forms.Label
    Friend WithEvents FourthLabel As Windows.Forms.Label
    Friend WithEvents SeventhTextBox As Windows.Forms.TextBox
    Friend WithEvents SixthLabel As Windows.Forms.Label
    Friend WithEvents FourthComboBox As Windows.Forms.ComboBox
    Friend WithEvents EleventhTextBox As Windows.Forms.TextBox
    Friend WithEvents SeventhLabel As Windows.Forms.Label
    Friend WithEvents SecondLabel As Windows.Forms.Label
    Friend WithEvents EighthTextBox As Windows.Forms.TextBox
    Friend WithEvents EleventhLabel As Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog As Ookii.Dialogs.WinForms.VistaFolderBrowserDialog
End Class
