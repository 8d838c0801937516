<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RangeSettingsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LowerBoundTextBox As TextBox
    Friend WithEvents LowerBoundCaption As Label
    Friend WithEvents UpperBoundTextBox As TextBox
    Friend WithEvents UpperBoundLabel As Label
    Friend WithEvents AltLowerLabel As Label
    Friend WithEvents AltUpperLabel As Label
    Friend WithEvents LowerAltTextBox As TextBox
    Friend WithEvents UpperAltTextBox As TextBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents ModeComboBox As ComboBox
    Friend WithEvents ApplyButton As Button
    Friend WithEvents CancelButton As Button
    Friend WithEvents EnabledCheckBox As CheckBox
    Friend WithEvents ReverseCheckBox As CheckBox
End Class
