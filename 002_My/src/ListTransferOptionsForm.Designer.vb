<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListTransferOptionsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptionsGroupBox As GroupBox
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents FooterLabel As Label
    Friend WithEvents SourceListBox As ListBox
    Friend WithEvents TargetListBox As ListBox
    Friend WithEvents AddSelectedButton As Button
    Friend WithEvents RemoveSelectedButton As Button
    Friend WithEvents CloseButton As Button
    Friend WithEvents EntryTextBox As TextBox
    Friend WithEvents SecondRadioButton As RadioButton
    Friend WithEvents FirstRadioButton As RadioButton
End Class
