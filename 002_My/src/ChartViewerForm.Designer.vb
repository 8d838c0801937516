<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChartViewerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SplitContainer As SplitContainer
    Friend WithEvents Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents SummaryLabel As Label
    Friend WithEvents MaxCheckBox As CheckBox
    Friend WithEvents MinCheckBox As CheckBox
    Friend WithEvents ResetZoomButton As Button
    Friend WithEvents ExportChartButton As Button
    Friend WithEvents CopyButton As Button
    Friend WithEvents CsvButton As Button
    Friend WithEvents CloseButton As Button

End Class
