<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConversionForm4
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
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ThirdComboLabel As System.Windows.Forms.Label
    Friend WithEvents FifthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FourthComboLabel As System.Windows.Forms.Label
    Friend WithEvents FourthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents SixthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents OptionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SeventhLabel As System.Windows.Forms.Label
    Friend WithEvents SeventhCombo As System.Windows.Forms.ComboBox
    Friend WithEvents EighthLabel As System.Windows.Forms.Label
    Friend WithEvents TenthLabel As System.Windows.Forms.Label
    Friend WithEvents TenthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents NinthLabel As System.Windows.Forms.Label
    Friend WithEvents NinthCombo As System.Windows.Forms.ComboBox
End Class
