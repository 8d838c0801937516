<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InputSettingsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SevenLabel As System.Windows.Forms.Label
    Friend WithEvents SevenTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourLabel As System.Windows.Forms.Label
    Friend WithEvents SixTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NineLabel As System.Windows.Forms.Label
    Friend WithEvents ThreeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OneLabel As System.Windows.Forms.Label
    Friend WithEvents OneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThreeLabel As System.Windows.Forms.Label
    Friend WithEvents TwoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents OptionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
End Class
