<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ResultsForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents ActionButton As Button
    Friend WithEvents HintToolTip As ToolTip
    Friend WithEvents Label3 As Label
    Friend WithEvents RiverLabel As Label
    Friend WithEvents SectionLabel As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents ChartView As DataVisualization.Charting.Chart
    Friend WithEvents StepsLabel As Label
    Friend WithEvents DetailLabel As Label
    Friend WithEvents QLabel As Label
    Friend WithEvents TotalLabel As Label
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents CountColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn As DataGridViewTextBoxColumn
    Friend WithEvents KeyColumn As DataGridViewTextBoxColumn
End Class
