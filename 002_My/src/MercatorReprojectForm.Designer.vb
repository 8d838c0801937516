<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MercatorReprojectForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SourceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents TargetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents ProjectionGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents KeepAttributesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseButton3 As System.Windows.Forms.Button
    Friend WithEvents OutputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OutputLabel As System.Windows.Forms.Label
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents FieldComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ReprojectWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents BrowseButton5 As System.Windows.Forms.Button
    Friend WithEvents TargetCrsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TargetCrsLabel As System.Windows.Forms.Label
    Friend WithEvents BrowseButton4 As System.Windows.Forms.Button
    Friend WithEvents PrecisionUpDown As NumericUpDown
    Friend WithEvents PrecisionLabel As Label
End Class
