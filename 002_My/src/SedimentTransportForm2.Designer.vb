<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SedimentTransportForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SummaryLabel As System.Windows.Forms.Label
    Friend WithEvents MainWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusDetail As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SecondProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents SecondProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ThirdProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusExtra As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GaReportLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ThirdCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents SecondCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FirstCombo As System.Windows.Forms.ComboBox
    Friend WithEvents InputLabel As System.Windows.Forms.Label
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents SecondGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents FourthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents MainMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalibrationsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifySettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AccuracySettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GaSettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents InputCheckWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents InputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents FirstList As System.Windows.Forms.ListBox
    Friend WithEvents SecondList As System.Windows.Forms.ListBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents FirstChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents EnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SecondChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents SecondInputCheckWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CalculationWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CalculateButton As System.Windows.Forms.Button
    Friend WithEvents ParametersManagerMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FifthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ParameterLabel As System.Windows.Forms.Label
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents ConditionLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdList As System.Windows.Forms.ListBox
    Friend WithEvents VelocityCombo As System.Windows.Forms.ComboBox
    Friend WithEvents VelocityLabel As System.Windows.Forms.Label
    Friend WithEvents MainGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DepthColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParameterColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ResultColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ViewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents ShearLabel As System.Windows.Forms.Label
    Friend WithEvents DepthLabel As System.Windows.Forms.Label
    Friend WithEvents ExitButton As System.Windows.Forms.Button
End Class
