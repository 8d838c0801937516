<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SecondChartForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SecondChart As DataVisualization.Charting.Chart
    Friend WithEvents DetailGrid As DataGridView
    Friend WithEvents DetailKeyColumn As DataGridViewTextBoxColumn
    Friend WithEvents DetailValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents RunButton As Button
End Class
