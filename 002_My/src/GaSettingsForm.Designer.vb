<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GaSettingsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SecondLabel As Label
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents SettingsGroup As GroupBox
    Friend WithEvents PrimaryCombo As ComboBox
    Friend WithEvents RunButton As Button
    Friend WithEvents FourthLabel As Label
    Friend WithEvents StopButton As Button
    Friend WithEvents SaveButton As Button
    Friend WithEvents FifthLabel As Label
    Friend WithEvents LoadWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents StatusLabel As ToolStripStatusLabel
    Friend WithEvents ProgressBar As ToolStripProgressBar
    Friend WithEvents ProgressLabel As ToolStripStatusLabel
    Friend WithEvents StatusLabel2 As ToolStripStatusLabel
    Friend WithEvents StatusLabel3 As ToolStripStatusLabel
    Friend WithEvents ProgressBar2 As ToolStripProgressBar
    Friend WithEvents ProgressLabel2 As ToolStripStatusLabel
    Friend WithEvents ProgressLabel3 As ToolStripStatusLabel
    Friend WithEvents StatusLabel6 As ToolStripStatusLabel
    Friend WithEvents ReportLabel As ToolStripStatusLabel
    Friend WithEvents MaxRunsCombo As ComboBox
    Friend WithEvents MethodCombo As ComboBox
    Friend WithEvents StepsCombo As ComboBox
    Friend WithEvents LowBoundBox As TextBox
    Friend WithEvents LowBoundLabel As Label
    Friend WithEvents HighBoundBox As TextBox
    Friend WithEvents PenaltyLabel As Label
    Friend WithEvents PenaltyBox As TextBox
    Friend WithEvents ThresholdLabel As Label
End Class
