<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CrossSectionDataForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents SectionDataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents CursorLabel1 As System.Windows.Forms.Label
    Friend WithEvents DetailSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents CursorLabel2 As System.Windows.Forms.Label
    Friend WithEvents ObservedDataChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents CrossSectionChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents SectionSelector As System.Windows.Forms.ComboBox
    Friend WithEvents ChartContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ZoomToSelectionItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectorLabel2 As System.Windows.Forms.Label
    Friend WithEvents SeriesSelector As System.Windows.Forms.ComboBox
    Friend WithEvents SelectorLabel4 As System.Windows.Forms.Label
    Friend WithEvents ModeSelector As System.Windows.Forms.ComboBox
    Friend WithEvents SelectorLabel3 As System.Windows.Forms.Label
    Friend WithEvents LayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BottomPanel As System.Windows.Forms.Panel
    Friend WithEvents MiddlePanel As System.Windows.Forms.Panel
    Friend WithEvents TopPanel As System.Windows.Forms.Panel
    Friend WithEvents ViewDataItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewDataSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddObservedDataItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ObservedDataItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LateralObservedDataItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopySeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportCsvItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PointerContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ObservedDataPointerItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowPointerItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TopLeftColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondaryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShowObservedDataItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowLateralObservedDataItem As System.Windows.Forms.ToolStripMenuItem
End Class
