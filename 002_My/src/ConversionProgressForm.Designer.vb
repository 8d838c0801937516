<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConversionProgressForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SourceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FormatComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FormatLabel As System.Windows.Forms.Label
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents ConversionWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OutputGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OverwriteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OutputBrowseButton As System.Windows.Forms.Button
    Friend WithEvents OutputPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OutputPathLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
End Class
