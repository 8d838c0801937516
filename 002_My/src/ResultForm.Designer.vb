<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ResultForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents OutputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents InputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FirstCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FirstComboLabel As System.Windows.Forms.Label
    Friend WithEvents SecondCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondComboLabel As System.Windows.Forms.Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
End Class
