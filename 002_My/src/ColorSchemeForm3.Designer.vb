<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColorSchemeForm3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBoxScheme As GroupBox
    Friend WithEvents LabelScheme As Label
    Friend WithEvents SchemeNameCombo As ComboBox
    Friend WithEvents LabelStyle As Label
    Friend WithEvents StyleCombo As ComboBox
    Friend WithEvents LabelWeight As Label
    Friend WithEvents WeightCombo As ComboBox
    Friend WithEvents EnabledCheck4 As CheckBox
    Friend WithEvents OpacityCaptionLabel As Label
    Friend WithEvents BlendCombo As ComboBox
    Friend WithEvents BlendCaptionLabel As Label
    Friend WithEvents BlendNumeric12 As NumericUpDown
    Friend WithEvents BlendValueLabel As Label
    Friend WithEvents BlendNumeric13 As NumericUpDown
    Friend WithEvents PrimaryRadio As RadioButton
    Friend WithEvents SecondaryRadio As RadioButton
    Friend WithEvents GroupBoxAppearance As GroupBox
    Friend WithEvents HueLabel As Label
    Friend WithEvents HueTrack As TrackBar
    Friend WithEvents HueNumeric9 As NumericUpDown
    Friend WithEvents SaturationLabel As Label
    Friend WithEvents SaturationNumeric1 As NumericUpDown
    Friend WithEvents BrightnessLabel As Label
    Friend WithEvents BrightnessNumeric2 As NumericUpDown
    Friend WithEvents ContrastLabel As Label
    Friend WithEvents ContrastNumeric3 As NumericUpDown
    Friend WithEvents GammaLabel As Label
    Friend WithEvents GammaTrack As TrackBar
    Friend WithEvents GammaNumeric10 As NumericUpDown
    Friend WithEvents TintLabel As Label
    Friend WithEvents TintCombo As ComboBox
    Friend WithEvents NotesTextBox As TextBox
    Friend WithEvents ApplyButton As Button
    Friend WithEvents EnabledCheck3 As CheckBox
    Friend WithEvents PresetCombo As ComboBox
    Friend WithEvents PresetLabel As Label
    Friend WithEvents PresetTrack As TrackBar
    Friend WithEvents PresetNumeric11 As NumericUpDown
    Friend WithEvents EnabledCheck2 As CheckBox
    Friend WithEvents OffsetLabel As Label
    Friend WithEvents OffsetNumeric5 As NumericUpDown
    Friend WithEvents GroupBoxEffects As GroupBox
    Friend WithEvents EffectLevelLabel As Label
    Friend WithEvents EffectLevelNumeric6 As NumericUpDown
    Friend WithEvents EffectSpeedLabel As Label
    Friend WithEvents EffectSpeedNumeric7 As NumericUpDown
    Friend WithEvents EffectDelayLabel As Label
    Friend WithEvents EffectDelayNumeric8 As NumericUpDown
    Friend WithEvents EffectNameLabel As Label
    Friend WithEvents EffectNameTextBox As TextBox
    Friend WithEvents ResetButton As Button
    Friend WithEvents EnabledCheck1 As CheckBox
    Friend WithEvents EffectNoteLabel As Label
    Friend WithEvents SaveSchemeButton As Button
    Friend WithEvents DeleteSchemeButton As Button
    Friend WithEvents CopySchemeButton As Button
    Friend WithEvents ColorPicker As ColorDialog
    Friend WithEvents SchemeContextMenu As ContextMenuStrip
    Friend WithEvents CreateSchemeMenuItem As ToolStripMenuItem
    Friend WithEvents EditSchemeMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteSchemeMenuItem As ToolStripMenuItem
End Class
