<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartSettingsForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ActionButton2 As Button
    Friend WithEvents WholeChartColorDialog As ColorDialog
    Friend WithEvents ActionButton3 As Button
    Friend WithEvents ActionButton4 As Button
    Friend WithEvents ActionButton5 As Button
    Friend WithEvents SectionGroupBox1 As GroupBox
    Friend WithEvents SectionGroupBox2 As GroupBox
    Friend WithEvents SectionGroupBox3 As GroupBox
    Friend WithEvents ActionButton8 As Button
    Friend WithEvents ChartTitleTextBox As TextBox
    Friend WithEvents InfoLabel5 As Label
    Friend WithEvents ActionButton6 As Button
    Friend WithEvents YAxisTitleTextBox As TextBox
    Friend WithEvents XAxisTitleTextBox As TextBox
    Friend WithEvents InfoLabel3 As Label
    Friend WithEvents InfoLabel4 As Label
    Friend WithEvents ChartColorDialog As ColorDialog
    Friend WithEvents LegendColorDialog As ColorDialog
    Friend WithEvents ChartFontDialog As FontDialog
    Friend WithEvents AxisFontDialog As FontDialog
    Friend WithEvents OptionComboBox1 As ComboBox
    Friend WithEvents SectionGroupBox4 As GroupBox
    Friend WithEvents InputTextBox2 As TextBox
    Friend WithEvents InfoLabel2 As Label
    Friend WithEvents InputTextBox1 As TextBox
    Friend WithEvents InfoLabel6 As Label
    Friend WithEvents YAxisTitleTextBox2 As TextBox
    Friend WithEvents XAxisTitleTextBox2 As TextBox
    Friend WithEvents ActionButton1 As Button
    Friend WithEvents AxisLabelFontDialog As FontDialog
    Friend WithEvents ChartControl As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents SectionGroupBox5 As GroupBox
    Friend WithEvents ActionButton9 As Button
    Friend WithEvents ActionButton7 As Button
    Friend WithEvents PresetComboBox As ComboBox
    Friend WithEvents StatusBar As StatusStrip
    Friend WithEvents StatusLabel As ToolStripStatusLabel
    Friend WithEvents LayoutPanel1 As TableLayoutPanel
    Friend WithEvents LayoutPanel2 As TableLayoutPanel
End Class
