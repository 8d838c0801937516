<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartReportForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents MenuBar As System.Windows.Forms.MenuStrip
    Friend WithEvents XValuesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ThirdChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents XValueComboBox As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents FirstSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SecondMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MinimumItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents XValueItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FourthMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusTextLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents SecondProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents SecondProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ThirdProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ExtraStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ReportLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
End Class
