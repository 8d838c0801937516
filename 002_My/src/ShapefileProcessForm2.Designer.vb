<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShapefileProcessForm2
#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents InputLayerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents InputLayerLabel As System.Windows.Forms.Label
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ProcessWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OverwriteCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents OutputPathBox As System.Windows.Forms.TextBox
    Friend WithEvents OutputPathLabel As System.Windows.Forms.Label
    Friend WithEvents ProcessProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents SkipEmptyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FieldCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FieldLabel As System.Windows.Forms.Label
    Friend WithEvents ToleranceUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToleranceLabel As System.Windows.Forms.Label
    Friend WithEvents ScaleUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ScaleLabel As System.Windows.Forms.Label
    Friend WithEvents ProjectionLabel As System.Windows.Forms.Label
    Friend WithEvents ProjectionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
#End Region
End Class
