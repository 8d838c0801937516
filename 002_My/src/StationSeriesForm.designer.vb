<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StationSeriesForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SourceCombo As ComboBox
    Friend WithEvents SourceLabel As Label
    Friend WithEvents SourceGroup As GroupBox
    Friend WithEvents TargetGroup As GroupBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents PathLabel As Label
    Friend WithEvents YearCombo As ComboBox
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents SubtitleLabel As Label
    Friend WithEvents WslDownCombo As ComboBox
    Friend WithEvents ResetButton As Button
    Friend WithEvents StationDownCombo As ComboBox
    Friend WithEvents StationGroup As GroupBox
    Friend WithEvents StationDownLabel As Label
    Friend WithEvents StationUpLabel As Label
    Friend WithEvents StationUpCombo As ComboBox
    Friend WithEvents WslUpCombo As ComboBox
    Friend WithEvents ClearButton As Button
    Friend WithEvents ScanProgress As ProgressBar
    Friend WithEvents StartButton As Button
    Friend WithEvents StopButton As Button
    Friend WithEvents FormatCombo As ComboBox
    Friend WithEvents FormatLabel As Label
    Friend WithEvents SeriesWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents FilterGroup As GroupBox
    Friend WithEvents AppendCheck As CheckBox
    Friend WithEvents SaveButton As Button
    Friend WithEvents NotesTextBox As TextBox
    Friend WithEvents NotesLabel As Label
    Friend WithEvents GridMenu As ContextMenuStrip
    Friend WithEvents GridMenuDeleteItem As ToolStripMenuItem
    Friend WithEvents ChartMenu As ContextMenuStrip
    Friend WithEvents TimeSeriesMenuItem As ToolStripMenuItem
    Friend WithEvents ListMenu As ContextMenuStrip
    Friend WithEvents RefreshMenuItem As ToolStripMenuItem
End Class
