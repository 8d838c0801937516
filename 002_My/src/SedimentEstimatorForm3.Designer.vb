<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SedimentEstimatorForm3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TitleLabel As Label
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents ProgressBar As ToolStripProgressBar
    Friend WithEvents MethodCombo As ComboBox
    Friend WithEvents SecondCombo As ComboBox
    Friend WithEvents SecondLabel As Label
    Friend WithEvents FirstCombo As ComboBox
    Friend WithEvents UnitsLabel As Label
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents FourthCombo As ComboBox
    Friend WithEvents FourthLabel As Label
    Friend WithEvents SearchWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RunButton As Button
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents ProgressLabel As ToolStripStatusLabel
    Friend WithEvents ClearButton As Button
    Friend WithEvents InfoLabel1 As ToolStripStatusLabel
    Friend WithEvents InfoLabel2 As ToolStripStatusLabel
    Friend WithEvents InfoLabel3 As ToolStripStatusLabel
    Friend WithEvents SecondProgressBar As ToolStripProgressBar
    Friend WithEvents SecondProgressLabel As ToolStripStatusLabel
    Friend WithEvents GaReportLabel As ToolStripStatusLabel
    Friend WithEvents ThirdProgressLabel As ToolStripStatusLabel
    Friend WithEvents ToolButton As ToolStripSplitButton
    Friend WithEvents IncreaseStepsItem As ToolStripMenuItem
    Friend WithEvents SpeedCombo As ToolStripComboBox
    Friend WithEvents SkipItem As ToolStripMenuItem
    Friend WithEvents SixthLabel As ToolStripStatusLabel
    Friend WithEvents StepsLabel As ToolStripStatusLabel
    Friend WithEvents InfoLabel5 As ToolStripStatusLabel
    Friend WithEvents NButton As ToolStripSplitButton
    Friend WithEvents SpeedText As ToolStripStatusLabel
    Friend WithEvents CoefficientText As ToolStripStatusLabel
    Friend WithEvents PButton As ToolStripSplitButton
    Friend WithEvents LogoPicture As PictureBox
    Friend WithEvents MainMenu As MenuStrip
    Friend WithEvents FileItem As ToolStripMenuItem
    Friend WithEvents HelpItem As ToolStripMenuItem
    Friend WithEvents ViewHelpItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents AboutItem As ToolStripMenuItem
    Friend WithEvents ChartContextMenu As ContextMenuStrip
    Friend WithEvents ExportChartItem As ToolStripMenuItem
    Friend WithEvents ExportDataItem As ToolStripMenuItem
    Friend WithEvents ExcelExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OptionsPanel As Panel
    Friend WithEvents DataFilterLabel As Label
    Friend WithEvents FifthLabel As Label
    Friend WithEvents CalibrationWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents FifthCombo As ComboBox
    Friend WithEvents SeventhLabel As Label
    Friend WithEvents ThirdButton As Button
    Friend WithEvents InfoLabel6 As ToolStripStatusLabel
    Friend WithEvents InfoLabel4 As ToolStripStatusLabel
    Friend WithEvents SecondChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ThirdItem As ToolStripMenuItem
    Friend WithEvents AccuracySettingsItem As ToolStripMenuItem
    Friend WithEvents GaSettingsItem As ToolStripMenuItem
    Friend WithEvents EighthLabel As Label
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As DataGridViewTextBoxColumn
    Friend WithEvents FifthColumn As DataGridViewTextBoxColumn
    Friend WithEvents SeventhColumn As DataGridViewTextBoxColumn
    Friend WithEvents NinthColumn As DataGridViewTextBoxColumn
End Class
