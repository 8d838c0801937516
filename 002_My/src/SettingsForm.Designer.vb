<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SettingsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SecondaryLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdMethodCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ThirdMethodLabel As System.Windows.Forms.Label
    Friend WithEvents FirstMethodCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ValueATextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents TypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents ValueP3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValueP3Label As System.Windows.Forms.Label
    Friend WithEvents ValueP2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValueP2Label As System.Windows.Forms.Label
    Friend WithEvents ValueP1Label As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ValueP1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondMethodCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents PreviewBox As System.Windows.Forms.PictureBox
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents HelpLabel As Label
    Friend WithEvents DescriptionTextBox As RichTextBox
End Class
