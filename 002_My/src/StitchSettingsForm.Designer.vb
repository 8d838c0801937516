<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StitchSettingsForm
    Inherits System.Windows.Forms.Form

    'Windows Form Designer required
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SkipCheck As System.Windows.Forms.CheckBox
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StitchProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents WidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthLabel As System.Windows.Forms.Label
    Friend WithEvents FillCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FillLabel As System.Windows.Forms.Label
    Friend WithEvents HeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents StatusTextBox As System.Windows.Forms.TextBox
End Class
