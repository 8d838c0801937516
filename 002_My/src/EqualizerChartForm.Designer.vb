<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EqualizerChartForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents EqChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents EqGrid As System.Windows.Forms.DataGridView
    Friend WithEvents BandColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BandColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BandColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BandColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BandColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BandColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BandColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BandColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BandColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BandColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BandColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
