<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SecondaryForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBoxFile As System.Windows.Forms.GroupBox
    Friend WithEvents LabelFormat As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFormat As System.Windows.Forms.ComboBox
    Friend WithEvents LabelInput As System.Windows.Forms.Label
    Friend WithEvents GroupBoxRange As System.Windows.Forms.GroupBox
    Friend WithEvents LabelMinimum As System.Windows.Forms.Label
    Friend WithEvents LabelMaximum As System.Windows.Forms.Label
    Friend WithEvents TextBoxMaximum As System.Windows.Forms.TextBox
    Friend WithEvents LabelStart As System.Windows.Forms.Label
    Friend WithEvents TextBoxStart As System.Windows.Forms.TextBox
    Friend WithEvents LabelEnd As System.Windows.Forms.Label
    Friend WithEvents GroupBoxSteps As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents TextBoxFileName As System.Windows.Forms.TextBox
    Friend WithEvents LabelProgress As System.Windows.Forms.Label
    Friend WithEvents LabelSteps As System.Windows.Forms.Label
    Friend WithEvents ProgressBarExport As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonOpen As System.Windows.Forms.Button
    Friend WithEvents ButtonStart As System.Windows.Forms.Button
    Friend WithEvents WorkerExport As System.ComponentModel.BackgroundWorker
End Class
