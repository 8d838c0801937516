<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShapefileTransferForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents SourceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StageLabel As System.Windows.Forms.Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents LayerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FileLabel As System.Windows.Forms.Label
    Friend WithEvents FormatCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents KeyCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents SizeLabel As System.Windows.Forms.Label
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusText As System.Windows.Forms.ToolStripStatusLabel
End Class
