<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm4
    Inherits System.Windows.Forms.Form

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer
    Friend WithEvents FirstDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents FirstGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FourthGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FifthRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SixthRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ThirdGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ThirdRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FourthRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SecondGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SecondRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FirstRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FirstProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents FourthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FifthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SixthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents SecondWorker As System.ComponentModel.BackgroundWorker

    Friend WithEvents FirstContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CutItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents FifthButton As System.Windows.Forms.Button
    Friend WithEvents FirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondContextMenu As ContextMenuStrip
    Friend WithEvents FirstMenuItem As ToolStripMenuItem
    Friend WithEvents SecondMenuItem As ToolStripMenuItem
    Friend WithEvents ThirdMenuItem As ToolStripMenuItem
    Friend WithEvents FifthGroupBox As GroupBox
    Friend WithEvents SeventhRadioButton As RadioButton
    Friend WithEvents EighthRadioButton As RadioButton
End Class
