<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm2
    Inherits System.Windows.Forms.Form

    Friend WithEvents LogoPictureBox As PictureBox
    Friend WithEvents UsernameLabel As Label
    Friend WithEvents PasswordLabel As Label
    Friend WithEvents PasswordTextBox As TextBox
    Friend WithEvents OkButton As Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RememberCheckBox As CheckBox
    Friend WithEvents OptionLabelSix As Label
    Friend WithEvents OptionLabelEight As Label
    Friend WithEvents VersionLabel As Label
    Friend WithEvents ApplicationTitleLabel As Label
    Friend WithEvents OptionsGroupBox As GroupBox
    Friend WithEvents SystemSerialTextBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents BackgroundWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents UsernameComboBox As ComboBox
    Friend WithEvents ContextMenu As ContextMenuStrip
    Friend WithEvents RemoveMenuItem As ToolStripMenuItem
    Friend WithEvents Label7 As Label
End Class
