<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordGridForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RecordGrid As System.Windows.Forms.DataGridView
    Friend WithEvents FirstDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FourthDataColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
End Class
