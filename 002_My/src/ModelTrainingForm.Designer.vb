<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ModelTrainingForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents PromptLabel As System.Windows.Forms.Label
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ResultChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents DataGroup As System.Windows.Forms.GroupBox
    Friend WithEvents LambdaGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EddyRfpBox As System.Windows.Forms.TextBox
    Friend WithEvents RfpLabel As System.Windows.Forms.Label
    Friend WithEvents McLabel As System.Windows.Forms.Label
    Friend WithEvents EddyMcBox As System.Windows.Forms.TextBox
    Friend WithEvents EddyLfpBox As System.Windows.Forms.TextBox
    Friend WithEvents LfpLabel As System.Windows.Forms.Label
    Friend WithEvents NGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NRfpBox As System.Windows.Forms.TextBox
    Friend WithEvents NRfpLabel As System.Windows.Forms.Label
    Friend WithEvents NMcLabel As System.Windows.Forms.Label
    Friend WithEvents NMcBox As System.Windows.Forms.TextBox
    Friend WithEvents NLfpBox As System.Windows.Forms.TextBox
    Friend WithEvents NLfpLabel As System.Windows.Forms.Label
    Friend WithEvents PartLabel As System.Windows.Forms.Label
    Friend WithEvents PartCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label
    Friend WithEvents TypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents ModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ScaleLabel As System.Windows.Forms.Label
    Friend WithEvents HiddenLabel As System.Windows.Forms.Label
    Friend WithEvents HiddenCombo As System.Windows.Forms.ComboBox
    Friend WithEvents HiddenBox As System.Windows.Forms.TextBox
    Friend WithEvents ButtonFour As System.Windows.Forms.Button
    Friend WithEvents ButtonSix As System.Windows.Forms.Button
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OptionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RateCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RateLabel As System.Windows.Forms.Label
    Friend WithEvents RunLabel As System.Windows.Forms.Label
    Friend WithEvents TrainWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents StatusText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusDetail As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents RegressionWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents LogoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ModelLabel As System.Windows.Forms.Label
    Friend WithEvents ColumnThree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParametersColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OutputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BannerPicture As System.Windows.Forms.PictureBox
    Friend WithEvents AnnTypeOutput As System.Windows.Forms.TextBox
    Friend WithEvents HelpTips As System.Windows.Forms.ToolTip
    Friend WithEvents ResetButton As System.Windows.Forms.Button
End Class
