<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MeasurementForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ChartOptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ChannelLabel As System.Windows.Forms.Label
    Friend WithEvents ChannelSelector As System.Windows.Forms.ComboBox
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents ModeSelector As System.Windows.Forms.ComboBox
    Friend WithEvents EnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents QueryLabel As System.Windows.Forms.Label
    Friend WithEvents QueryCaption As System.Windows.Forms.Label
    Friend WithEvents QueryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents FirstSelector As System.Windows.Forms.ComboBox
    Friend WithEvents HeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ControlPanel As System.Windows.Forms.Panel
    Private WithEvents CountUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents SampleLabel As System.Windows.Forms.Label
    Friend WithEvents MaxLabel As System.Windows.Forms.Label
    Friend WithEvents CanalLabel As System.Windows.Forms.Label
    Friend WithEvents MaxHeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CanalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ResultChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents LogoBox As System.Windows.Forms.PictureBox
    Friend WithEvents PartLabel As System.Windows.Forms.Label
    Friend WithEvents PartComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TssCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents CaptureWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents InputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ReloadButton As System.Windows.Forms.Button
    Friend WithEvents SettingsGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ProgressText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents InfoText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TimeText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SecondProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents SecondProgressText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ThirdProgressText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CountText As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ReportLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ReportButton As System.Windows.Forms.Button
    Friend WithEvents AutoSaveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents IdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AcquisitionWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CalibrateButton As System.Windows.Forms.Button
    Friend WithEvents HintTips As System.Windows.Forms.ToolTip
    Friend WithEvents VerboseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents GridMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DetailsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportChartItem As System.Windows.Forms.ToolStripMenuItem
End Class
