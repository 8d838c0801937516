<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnalysisForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MethodTextLabel As Label
    Friend WithEvents SkmDataGrid As DataGridView
    Friend WithEvents SlopeTextLabel As Label
    Friend WithEvents SecondLabel As Label
    Friend WithEvents PrimaryChart2 As DataVisualization.Charting.Chart
    Friend WithEvents ResultsTextLabel As Label
    Friend WithEvents GroupBoxSeven As GroupBox
    Friend WithEvents ActionButtonFive As Button
    Friend WithEvents FourthLabel As Label
    Friend WithEvents FifthComboBox As ComboBox
    Friend WithEvents ThirdGroupBox As GroupBox
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents FourthComboBox As ComboBox
    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents SecondColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As DataGridViewTextBoxColumn
    Friend WithEvents FifthColumn As DataGridViewTextBoxColumn
    Friend WithEvents SixthColumn As DataGridViewTextBoxColumn
    Friend WithEvents SeventhColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirstButton As Button
    Friend WithEvents ModelTextLabel As Label
    Friend WithEvents SixthLabel2 As Label
    Friend WithEvents GroupBoxTwentyTwo As GroupBox
    Friend WithEvents NinthButton As Button
    Friend WithEvents EighteenthLabel As Label
    Friend WithEvents SeventeenthLabel As Label
    Friend WithEvents ThirdComboBox As ComboBox
    Friend WithEvents SecondComboBox As ComboBox
    Friend WithEvents SecondChart As DataVisualization.Charting.Chart
    Friend WithEvents ThirdPictureBox As PictureBox
    Friend WithEvents FirstContextMenu As ContextMenuStrip
    Friend WithEvents ThirdMenuItem As ToolStripMenuItem
    Friend WithEvents FifthMenuItem As ToolStripMenuItem
    Friend WithEvents SecondContextMenu As ContextMenuStrip
    Friend WithEvents FirstMenuItem As ToolStripMenuItem
    Friend WithEvents SecondMenuItem As ToolStripMenuItem
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents ProgressBar As ToolStripProgressBar
    Friend WithEvents ProgressLabel As ToolStripStatusLabel
    Friend WithEvents StatusLabel As ToolStripStatusLabel
End Class
