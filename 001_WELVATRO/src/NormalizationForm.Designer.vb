<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormalizationForm
    Inherits System.Windows.Forms.Form

    'Windows Form Designer によって必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ValueCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents NormalizeTab As System.Windows.Forms.TabPage
    Friend WithEvents GroupTab As System.Windows.Forms.TabPage
    Friend WithEvents InputTab As System.Windows.Forms.TabPage
    Friend WithEvents NormalizeOptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NormalizeIcon As System.Windows.Forms.PictureBox
    Friend WithEvents NormalizeGroupCombo As System.Windows.Forms.ComboBox
    Friend WithEvents NormalizeGroupLabel As System.Windows.Forms.Label
    Friend WithEvents NormalizeInputLabel As System.Windows.Forms.Label
    Friend WithEvents InputCombo As System.Windows.Forms.ComboBox
    Friend WithEvents NormalizeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents GroupTabs As System.Windows.Forms.TabControl
    Friend WithEvents GroupDetailTab As System.Windows.Forms.TabPage
    Friend WithEvents GroupDetailGroup As System.Windows.Forms.GroupBox
    Friend WithEvents GroupDetailCombo As System.Windows.Forms.ComboBox
    Friend WithEvents GroupDetailLabel As System.Windows.Forms.Label
    Friend WithEvents GroupValueLabel As System.Windows.Forms.Label
    Friend WithEvents GroupValueCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ThirdGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SecondCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents SecondValueLabel As System.Windows.Forms.Label
    Friend WithEvents FirstCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FourthGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FourthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FourthValueLabel As System.Windows.Forms.Label
    Friend WithEvents FourthValueCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FifthGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FifthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents FifthValueLabel As System.Windows.Forms.Label
    Friend WithEvents SixthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SixthGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SeventhCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SeventhLabel As System.Windows.Forms.Label
    Friend WithEvents SeventhValueLabel As System.Windows.Forms.Label
    Friend WithEvents EighthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents EighthGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NinthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents NinthLabel As System.Windows.Forms.Label
    Friend WithEvents NinthValueLabel As System.Windows.Forms.Label
    Friend WithEvents NinthValueCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PreviewTab As System.Windows.Forms.TabPage
    Friend WithEvents PreviewPicture As System.Windows.Forms.PictureBox
    Friend WithEvents PreviewGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PreviewLogo As System.Windows.Forms.PictureBox
    Friend WithEvents RangeLabel As System.Windows.Forms.Label
    Friend WithEvents MainRangeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FirstRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents OutputLabel As System.Windows.Forms.Label
    Friend WithEvents OutputCombo As System.Windows.Forms.ComboBox
    Friend WithEvents OutputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FirstCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ExtraCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ExtraLabel As System.Windows.Forms.Label
    Friend WithEvents ExtraValueCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents ValueGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ValueUnitLabel As System.Windows.Forms.Label
    Friend WithEvents SecondCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CountUpDown As System.Windows.Forms.NumericUpDown
End Class
