<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChartForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Chart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents XValueLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Y1ValueLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Y2ValueLabel As System.Windows.Forms.ToolStripStatusLabel
End Class
