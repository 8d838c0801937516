<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartViewerForm3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Tabs As System.Windows.Forms.TabControl
    Friend WithEvents ChartTab As System.Windows.Forms.TabPage
    Friend WithEvents GridTab As System.Windows.Forms.TabPage
    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SeriesSelector As System.Windows.Forms.ComboBox
    Friend WithEvents LabelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LegendOption As System.Windows.Forms.CheckBox
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
End Class
