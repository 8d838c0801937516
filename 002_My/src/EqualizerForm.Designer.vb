<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EqualizerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HeaderLabel As Label
    Friend WithEvents EqText As RichTextBox
    Friend WithEvents Group12 As GroupBox
    Friend WithEvents MeanDrLabel As Label
    Friend WithEvents MeanErrLabel As Label
    Friend WithEvents Dr2Label As Label
    Friend WithEvents CaptionLabel18 As Label
    Friend WithEvents Err2Label As Label
    Friend WithEvents CaptionLabel15 As Label
    Friend WithEvents Group7 As GroupBox
    Friend WithEvents PScoreLabel As Label
    Friend WithEvents CaptionLabel16 As Label
    Friend WithEvents ScoreLabel As Label
    Friend WithEvents CaptionLabel13 As Label
    Friend WithEvents UpRangeLabel As Label
    Friend WithEvents CaptionLabel8 As Label
    Friend WithEvents DownRangeLabel As Label
    Friend WithEvents CaptionLabel7 As Label
    Friend WithEvents CritLabel As Label
    Friend WithEvents CaptionLabel4 As Label
    Friend WithEvents EqChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ValueATextBox As TextBox
    Friend WithEvents P1TextBox As TextBox
    Friend WithEvents P3TextBox As TextBox
    Friend WithEvents P2TextBox As TextBox
    Friend WithEvents RunButton As Button
    Friend WithEvents ClearButton As Button
    Friend WithEvents TitleLabel As Label
    Friend WithEvents LogoPictureBox As PictureBox
    Friend WithEvents TTLabel As Label
    Friend WithEvents CaptionLabel5 As Label
    Friend WithEvents OptionsPanel As Panel
    Friend WithEvents DataFilter2Label As Label
    Friend WithEvents DataFilterLabel As Label
    Friend WithEvents CaptionLabel2 As Label
    Friend WithEvents ChartMenu As ContextMenuStrip
    Friend WithEvents ExportMenuItem As ToolStripMenuItem
    Friend WithEvents ExportChartMenuItem As ToolStripMenuItem
    Friend WithEvents PointLabel As Label
    Friend WithEvents CaptionLabel6 As Label
    Friend WithEvents Button7 As Button
    Friend WithEvents X2TextBox As TextBox
    Friend WithEvents X1TextBox As TextBox
    Friend WithEvents X8TextBox As TextBox
    Friend WithEvents X7TextBox As TextBox
    Friend WithEvents X4TextBox As TextBox
    Friend WithEvents X3TextBox As TextBox
    Friend WithEvents X10TextBox As TextBox
    Friend WithEvents X9TextBox As TextBox
    Friend WithEvents X6TextBox As TextBox
    Friend WithEvents X5TextBox As TextBox
    Friend WithEvents X12TextBox As TextBox
    Friend WithEvents X11TextBox As TextBox
    Friend WithEvents DescriptionText As RichTextBox
    Friend WithEvents CaptionLabel3 As Label
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents ExcelMenuItem As ToolStripMenuItem
    Friend WithEvents ExcelExportWorker As System.ComponentModel.BackgroundWorker
End Class
