Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShapefileToolForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    Friend WithEvents CategoryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents LayerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LayerLabel As System.Windows.Forms.Label
    Friend WithEvents FieldLabel As System.Windows.Forms.Label
    Friend WithEvents OutputPathBox As System.Windows.Forms.TextBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents FieldCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MethodCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MethodLabel As System.Windows.Forms.Label
    Friend WithEvents SkipNullCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MinValueBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents MinValueLabel As System.Windows.Forms.Label
    Friend WithEvents ClipCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MaxValueBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents MaxValueLabel As System.Windows.Forms.Label
    Friend WithEvents NameFilterBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ClassLabel As System.Windows.Forms.Label
    Friend WithEvents LeftPanel As System.Windows.Forms.Panel
    Friend WithEvents RightPanel As System.Windows.Forms.Panel
    Friend WithEvents ThresholdLabel As System.Windows.Forms.Label
    Friend WithEvents ThresholdStepBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents StepLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents CountBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents ScaleLabel As System.Windows.Forms.Label
    Friend WithEvents ScaleBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents UnitCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents AdvancedGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AdvancedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents PrefixBox As System.Windows.Forms.TextBox
    Friend WithEvents PrefixLabel As System.Windows.Forms.Label
    Friend WithEvents SuffixLabel As System.Windows.Forms.Label
    Friend WithEvents SuffixBox As System.Windows.Forms.TextBox
End Class
