<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChartsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControlCharts As TabControl
End Class
