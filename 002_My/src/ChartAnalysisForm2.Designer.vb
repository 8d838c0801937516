<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChartAnalysisForm2
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents SummaryGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SeriesCaption As System.Windows.Forms.Label
    Friend WithEvents SeriesSelector As System.Windows.Forms.ComboBox
    Friend WithEvents FirstCaption As System.Windows.Forms.Label
    Friend WithEvents RangeSpinner As System.Windows.Forms.NumericUpDown
    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DataGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MainSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents MainChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents TemplateGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TemplateSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents TemplateGrid As System.Windows.Forms.DataGridView
    Friend WithEvents TemplateColumnOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TemplateColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TemplateChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NormalizeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdCaption As System.Windows.Forms.Label
    Friend WithEvents GridColumnOne As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumnTwo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetTimeSeriesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteRowsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TemplateContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TemplateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportCsvMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BottomSplitter As System.Windows.Forms.SplitContainer
    Friend WithEvents LayoutPanel As System.Windows.Forms.TableLayoutPanel
End Class
