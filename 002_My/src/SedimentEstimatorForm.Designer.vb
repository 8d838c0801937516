<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SedimentEstimatorForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InfoLabel As Label
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents StatusLabel As ToolStripStatusLabel
    Friend WithEvents ProgressBar As ToolStripProgressBar
    Friend WithEvents ProgressLabel As ToolStripStatusLabel
    Friend WithEvents StatusLabel2 As ToolStripStatusLabel
    Friend WithEvents StatusLabel3 As ToolStripStatusLabel
    Friend WithEvents SecondProgressBar As ToolStripProgressBar
    Friend WithEvents SecondProgressLabel As ToolStripStatusLabel
    Friend WithEvents ThirdProgressLabel As ToolStripStatusLabel
    Friend WithEvents StatusLabel6 As ToolStripStatusLabel
    Friend WithEvents ReportLabel As ToolStripStatusLabel
    Friend WithEvents InputGroup As GroupBox
    Friend WithEvents ThirdComboBox As ComboBox
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents SecondComboBox As ComboBox
    Friend WithEvents SecondLabel As Label
    Friend WithEvents FirstComboBox As ComboBox
    Friend WithEvents EleventhLabel As Label
    Friend WithEvents RunButton As Button
    Friend WithEvents ParametersGrid As DataGridView
    Friend WithEvents MainMenu As MenuStrip
    Friend WithEvents HelpMenu As ToolStripMenuItem
    Friend WithEvents ViewHelpMenuItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents AboutMenuItem As ToolStripMenuItem
    Friend WithEvents LogoPictureBox As PictureBox
    Friend WithEvents SecondButton As Button
    Friend WithEvents ThirdButton As Button
    Friend WithEvents FifthButton As Button
    Friend WithEvents SixthButton As Button
    Friend WithEvents ParametersGroup As GroupBox
    Friend WithEvents FirstLabel As Label
    Friend WithEvents FourthLabel As Label
    Friend WithEvents FirstListBox As ListBox
    Friend WithEvents SecondListBox As ListBox
    Friend WithEvents SeventhButton As Button
    Friend WithEvents EighthButton As Button
    Friend WithEvents ResultsChart As DataVisualization.Charting.Chart
    Friend WithEvents InputCheckWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SecondWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents NinthButton As Button
    Friend WithEvents FirstPictureBox As PictureBox
    Friend WithEvents ThirdGroup As GroupBox
    Friend WithEvents ThirdColumn As DataGridViewTextBoxColumn
    Friend WithEvents ParametersColumn As DataGridViewComboBoxColumn
    Friend WithEvents FourthGroup As GroupBox
    Friend WithEvents LowerBoundBox As TextBox
    Friend WithEvents FifthLabel As Label
    Friend WithEvents HigherBoundBox As TextBox
    Friend WithEvents SeventhLabel As Label
    Friend WithEvents EighthLabel As Label
    Friend WithEvents TenthLabel As Label
    Friend WithEvents LowerAValueBox As TextBox
    Friend WithEvents HigherAValueBox As TextBox
    Friend WithEvents ToolsMenu As ToolStripMenuItem
    Friend WithEvents ParametersManagerMenuItem As ToolStripMenuItem
    Friend WithEvents FifthComboBox As ComboBox
    Friend WithEvents NinthLabel As Label
    Friend WithEvents VariableComboBox As ComboBox
    Friend WithEvents ThirteenthLabel As Label
    Friend WithEvents OptionsMenu As ToolStripMenuItem
    Friend WithEvents SecondMenuItem As ToolStripMenuItem
    Friend WithEvents GaSettingsMenuItem As ToolStripMenuItem
End Class
