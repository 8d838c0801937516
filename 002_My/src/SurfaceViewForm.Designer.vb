<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SurfaceViewForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AltitudeBox As NumericUpDown
    Friend WithEvents AzimuthBox As NumericUpDown
    Friend WithEvents ZFactorBox As NumericUpDown
    Friend WithEvents AltitudeLabel As Label
    Friend WithEvents AzimuthLabel As Label
    Friend WithEvents ZFactorLabel As Label
    Friend WithEvents ScaleFactorBox As NumericUpDown
    Friend WithEvents ScaleLabel As Label
    Friend WithEvents ApplyButton As Button
    Friend WithEvents CloseButton As Button
    Friend WithEvents TitleTextBox As TextBox
    Friend WithEvents OptionsGroupBox As GroupBox
    Friend WithEvents ShowAxesCheckBox As CheckBox
    Friend WithEvents ResetButton As Button
    Friend WithEvents TitleLabel As Label
    Friend WithEvents ViewGroupBox As GroupBox
    Friend WithEvents RenderWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RenderProgress As ProgressBar
    Friend WithEvents SmoothCheckBox As CheckBox
    Friend WithEvents ColorComboBox As ComboBox
    Friend WithEvents ColorLabel As Label
End Class
