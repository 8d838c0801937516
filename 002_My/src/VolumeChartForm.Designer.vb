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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Toolbar = New System.Windows.Forms.ToolStrip()
        Me.ShowExtentButton = New System.Windows.Forms.ToolStripButton()
        Me.DataGrid = New System.Windows.Forms.DataGridView()
        Me.AreaChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Toolbar.SuspendLayout()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Toolbar
        '
        Me.Toolbar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowExtentButton})
        Me.Toolbar.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar.Name = "Toolbar"
        Me.Toolbar.Size = New System.Drawing.Size(784, 25)
        Me.Toolbar.TabIndex = 0
        '
        'ShowExtentButton
        '
        Me.ShowExtentButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ShowExtentButton.Name = "ShowExtentButton"
        Me.ShowExtentButton.Size = New System.Drawing.Size(74, 22)
        Me.ShowExtentButton.Text = "Show extent"
        '
        'DataGrid
        '
        Me.DataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid.Location = New System.Drawing.Point(0, 25)
        Me.DataGrid.Name = "DataGrid"
        Me.DataGrid.Size = New System.Drawing.Size(484, 436)
        Me.DataGrid.TabIndex = 1
        '
        'AreaChart
        '
        Me.AreaChart.Dock = System.Windows.Forms.DockStyle.Right
        Me.AreaChart.Location = New System.Drawing.Point(484, 25)
        Me.AreaChart.Name = "AreaChart"
        Series1.Name = "Series2"
        Me.AreaChart.Series.Add(Series1)
        Me.AreaChart.Size = New System.Drawing.Size(300, 436)
        Me.AreaChart.TabIndex = 2
        '
        'VolumeChartForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.DataGrid)
        Me.Controls.Add(Me.AreaChart)
        Me.Controls.Add(Me.Toolbar)
        Me.Name = "VolumeChartForm"
        Me.Text = "Stage–Area–Volume"
        Me.Toolbar.ResumeLayout(False)
        Me.Toolbar.PerformLayout()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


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
