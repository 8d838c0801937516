<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShapefileClassForm
    Inherits System.Windows.Forms.Form

    'Windows Form Designer tarafından gereklidir.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ClassLabel As System.Windows.Forms.Label
    Friend WithEvents ClassComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FieldLabel As System.Windows.Forms.Label
    Friend WithEvents FieldComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ClassGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FieldGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents ColorSchemeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ColorSchemeLabel As System.Windows.Forms.Label
    Friend WithEvents ClassifyWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents BreaksGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ColorButton As System.Windows.Forms.Button
    Friend WithEvents ClassifyButton As System.Windows.Forms.Button
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents RangeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercentColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ThresholdComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ThresholdLabel As System.Windows.Forms.Label
    Friend WithEvents AutoRangeCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ReverseOrderCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents ExportLabel As System.Windows.Forms.Label
    Friend WithEvents ClassCountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelCheck As System.Windows.Forms.CheckBox
End Class
