<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CalibrationForm3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AutoSaveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents ShapeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ShapeLabel As System.Windows.Forms.Label
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents ThresholdLabel As System.Windows.Forms.Label
    Friend WithEvents ModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ThresholdComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MethodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CalibrationWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RunProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents MethodLabel As Label
    Friend WithEvents FieldComboBox As ComboBox
    Friend WithEvents ShowGridCheck As CheckBox
    Friend WithEvents FieldLabel As Label
    Friend WithEvents StartComboBox As ComboBox
    Friend WithEvents EndComboBox As ComboBox
    Friend WithEvents UseCacheCheck As CheckBox
    Friend WithEvents RangeGroup As GroupBox
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents ExportButton As Button
    Friend WithEvents ClearButton As Button
    Friend WithEvents GridMenu As ContextMenuStrip
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As ToolStripMenuItem
    Friend WithEvents SelectAllMenuItem As ToolStripMenuItem
    Friend WithEvents ResetMenuItem As ToolStripMenuItem
    Friend WithEvents IndexColumn As DataGridViewTextBoxColumn
    Friend WithEvents ModeColumn As DataGridViewComboBoxColumn
    Friend WithEvents RemoveColumn As DataGridViewButtonColumn
    Friend WithEvents ShapeColumn As DataGridViewComboBoxColumn
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents AlphaTrack As TrackBar
    Friend WithEvents AlphaValueLabel As Label
    Friend WithEvents BetaValueLabel As Label
    Friend WithEvents BetaTrack As TrackBar
    Friend WithEvents HintToolTip As ToolTip
    Friend WithEvents LayerComboBox As ComboBox
    Friend WithEvents ExportFormatComboBox As ComboBox
    Friend WithEvents ApplyButton As Button
    Friend WithEvents ExportGroup As GroupBox
End Class
