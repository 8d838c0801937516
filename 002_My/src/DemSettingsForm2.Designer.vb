<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DemSettingsForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DemScTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorLabel As System.Windows.Forms.Label
    Friend WithEvents OpacityLabel As System.Windows.Forms.Label
    Friend WithEvents OpacityUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents EnabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ColorButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ScaleLabel As System.Windows.Forms.Label
    Friend WithEvents TransparencyLabel As System.Windows.Forms.Label
    Friend WithEvents TransparencyTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
End Class
