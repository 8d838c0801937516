<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShapeFieldMappingDialog
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MappingGroupBox As GroupBox
    Friend WithEvents TargetLabel As Label
    Friend WithEvents OkButton As Button
    Friend WithEvents CancelButton As Button
    Friend WithEvents OptionsGroupBox As GroupBox
    Friend WithEvents SearchLabel As Label
    Friend WithEvents BrowseButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents EnableCheckBox As CheckBox
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents KeyComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents TargetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SourceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents LayerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SourceLabel As Label
    Friend WithEvents LayerLabel As Label
    Friend WithEvents TypeComboBox As ComboBox
    Friend WithEvents UnitComboBox As ComboBox
    Friend WithEvents FieldLabel As System.Windows.Forms.Label
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents ExtentLabel As System.Windows.Forms.Label
    Friend WithEvents ScaleLabel As System.Windows.Forms.Label
    Friend WithEvents OffsetLabel As System.Windows.Forms.Label
    Friend WithEvents WidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThresholdLabel As System.Windows.Forms.Label
    Friend WithEvents PrecisionLabel As System.Windows.Forms.Label
    Friend WithEvents MaxValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MinValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OffsetYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OffsetXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReverseCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents RangeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents StrictCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
End Class
