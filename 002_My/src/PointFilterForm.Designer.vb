<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PointFilterForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FieldComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FieldLabel As System.Windows.Forms.Label
    Friend WithEvents AttributeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AttributeLabel As System.Windows.Forms.Label
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents ThresholdUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ThresholdLabel As System.Windows.Forms.Label
    Friend WithEvents UnitComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents PickButton As Button
    Friend WithEvents ColorLabel As Label
    Friend WithEvents ValueTextBox As TextBox
    Friend WithEvents ValueLabel As Label
    Friend WithEvents CountUpDown As NumericUpDown
    Friend WithEvents CountLabel As Label
    Friend WithEvents ModeComboBox As ComboBox
    Friend WithEvents ModeLabel As Label
    Friend WithEvents FilterTextBox As TextBox
    Friend WithEvents TypeComboBox As ComboBox
End Class
