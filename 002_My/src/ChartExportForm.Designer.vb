<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartExportForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents OuterSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents InnerSplit As System.Windows.Forms.SplitContainer
    Friend WithEvents FirstChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents SecondChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents FirstLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SecondLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ModeTwoRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ModeOneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ChartContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportCsvItem As System.Windows.Forms.ToolStripMenuItem
End Class
