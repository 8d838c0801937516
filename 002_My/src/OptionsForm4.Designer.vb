<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class OptionsForm4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents FirstTab As System.Windows.Forms.TabPage
    Friend WithEvents FractionWlBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents ToTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents HintTooltip As System.Windows.Forms.ToolTip
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents MpmTab As System.Windows.Forms.TabPage
    Friend WithEvents MpmRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents MpmRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents MpmLabel As System.Windows.Forms.Label
    Friend WithEvents SecondTab As System.Windows.Forms.TabPage
    Friend WithEvents FractionGroupTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FractionGroupRadio3 As System.Windows.Forms.RadioButton
    Friend WithEvents FractionGroupRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents FractionGroupRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents FractionGroupLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdTab As System.Windows.Forms.TabPage
    Friend WithEvents NinoRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents NinoRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents NinoLabel As System.Windows.Forms.Label
    Friend WithEvents FourthTab As System.Windows.Forms.TabPage
    Friend WithEvents DonatRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents DonatRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents DonatLabel As System.Windows.Forms.Label
    Friend WithEvents SelectedModelLabel As System.Windows.Forms.Label
    Friend WithEvents ParentModelLabel As System.Windows.Forms.Label
    Friend WithEvents SelectedModelCaption As System.Windows.Forms.Label
    Friend WithEvents SelectedModelNonLabel As System.Windows.Forms.Label
    Friend WithEvents ParentModelNonLabel As System.Windows.Forms.Label
    Friend WithEvents ModelNoteLabel As System.Windows.Forms.Label
    Friend WithEvents FifthTab As System.Windows.Forms.TabPage
    Friend WithEvents SelectedModelLabel2 As System.Windows.Forms.Label
    Friend WithEvents ParentModelLabel2 As System.Windows.Forms.Label
    Friend WithEvents YangCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents YangRadio2 As System.Windows.Forms.RadioButton
    Friend WithEvents YangRadio1 As System.Windows.Forms.RadioButton
    Friend WithEvents YangLabel As System.Windows.Forms.Label
    Friend WithEvents SemepComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TopLabel As System.Windows.Forms.Label
    Friend WithEvents CwBlComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CwBlLabel As System.Windows.Forms.Label
    Friend WithEvents TlComboBox As System.Windows.Forms.ComboBox

End Class
