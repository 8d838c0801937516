<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RenderSettingsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColorPicker As System.Windows.Forms.ColorDialog
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents ColorButton As System.Windows.Forms.Button
    Friend WithEvents LightButton As System.Windows.Forms.Button
    Friend WithEvents ShadowButton As System.Windows.Forms.Button
    Friend WithEvents ColorLabel As System.Windows.Forms.Label
    Friend WithEvents ShadowLabel As System.Windows.Forms.Label
    Friend WithEvents ShadingGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AmbientLabel As System.Windows.Forms.Label
    Friend WithEvents DiffuseLabel As System.Windows.Forms.Label
    Friend WithEvents SpecularLabel As System.Windows.Forms.Label
    Friend WithEvents SpecularPowerTrack As System.Windows.Forms.TrackBar
    Friend WithEvents SpecularShineLabel As System.Windows.Forms.Label
    Friend WithEvents SpecularShineTrack As System.Windows.Forms.TrackBar
    Friend WithEvents TextureGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TextureSelector As System.Windows.Forms.ComboBox
    Friend WithEvents ReverseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DemTextureCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ScaleBox As System.Windows.Forms.TextBox
    Friend WithEvents TextureRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ScaleRadio As System.Windows.Forms.RadioButton
    Friend WithEvents HistogramCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TextureLabel As System.Windows.Forms.Label
    Friend WithEvents BrightnessTrack As System.Windows.Forms.TrackBar
    Friend WithEvents TransparencyLabel As System.Windows.Forms.Label
    Friend WithEvents TransparencyTrack As System.Windows.Forms.TrackBar
    Friend WithEvents DiffuseRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PhongRadio As System.Windows.Forms.RadioButton
    Friend WithEvents HillshadeButton As System.Windows.Forms.Button
    Friend WithEvents HillshadeCheck As System.Windows.Forms.CheckBox
End Class
