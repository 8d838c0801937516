<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewtonChartForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PlotChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ValueGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MethodSelector As System.Windows.Forms.ComboBox
    Friend WithEvents MethodLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ComputeButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents XAxisLabel As System.Windows.Forms.Label
    Friend WithEvents YAxisLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents RootLabel As System.Windows.Forms.Label
    Friend WithEvents InitialLabel As System.Windows.Forms.Label
    Friend WithEvents ToleranceLabel As System.Windows.Forms.Label
    Friend WithEvents IterationLabel As System.Windows.Forms.Label
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents RealRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ComplexRadio As System.Windows.Forms.RadioButton
    Private WithEvents NewtonCountUpDown As System.Windows.Forms.NumericUpDown
    Private WithEvents NewtonCountLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents PlotPicture As System.Windows.Forms.PictureBox
    Friend WithEvents GridMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SetValuesItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RecalculateButton As System.Windows.Forms.Button
    Friend WithEvents ClearCellsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IterationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RootColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrorColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MethodColumn As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
