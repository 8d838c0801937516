<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VolumeChartForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainSplit As SplitContainer
    Friend WithEvents VolumeChart As DataVisualization.Charting.Chart
    Friend WithEvents ChartSplit As SplitContainer
    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents AreaChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ContextMenu As ContextMenuStrip
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents StatusLabelOne As ToolStripStatusLabel
    Friend WithEvents StatusLabelThree As ToolStripStatusLabel
    Friend WithEvents SecondStatusBar As StatusStrip
    Friend WithEvents StatusLabelTwo As ToolStripStatusLabel
    Friend WithEvents StatusLabelFour As ToolStripStatusLabel
    Friend WithEvents ExportCsvMenuItem As ToolStripMenuItem
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As DataGridViewTextBoxColumn
    Friend WithEvents Toolbar As ToolStrip
    Friend WithEvents ShowExtentButton As ToolStripButton
    Friend WithEvents FirstToolButton As ToolStripButton
    Friend WithEvents SecondToolButton As ToolStripButton
    Friend WithEvents SeventhToolButton As ToolStripButton
End Class
