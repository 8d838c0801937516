<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChartSettingsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ChartMode2 As DataVisualization.Charting.Chart
    Friend WithEvents Button2 As Button
    Friend WithEvents WholeChartColor As ColorDialog
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Button8 As Button
    Friend WithEvents ChartTitle As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Button6 As Button
    Friend WithEvents YAxiesTitle As TextBox
    Friend WithEvents XAxiesTitle As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents ChartColor As ColorDialog
    Friend WithEvents LegendColor As ColorDialog
    Friend WithEvents FontChart As FontDialog
    Friend WithEvents FontAxies As FontDialog
    Friend WithEvents ChartMode1 As DataVisualization.Charting.Chart
    Friend WithEvents ChartMode3 As DataVisualization.Charting.Chart
    Friend WithEvents ChartMode4 As DataVisualization.Charting.Chart
    Friend WithEvents ChartMode5 As DataVisualization.Charting.Chart
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Textbox2 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Textbox1 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents YAxiesTitle2 As TextBox
    Friend WithEvents XAxiesTitle2 As TextBox
    Friend WithEvents ChartMode6 As DataVisualization.Charting.Chart
    Friend WithEvents Button1 As Button
    Friend WithEvents FontLabelAxis As FontDialog
    Friend WithEvents ChartMode7 As DataVisualization.Charting.Chart
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Button9 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents ComboPreset As ComboBox
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents LegendToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FontToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FontDialog1 As FontDialog
End Class
