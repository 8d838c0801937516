<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GridViewForm
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultGrid As DataGridView 'DataGridView1
    Friend WithEvents PrimaryButton As Button 'Button1
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn 'Column1
    Friend WithEvents FourthColumn As DataGridViewTextBoxColumn 'Column4
    Friend WithEvents SecondColumn As DataGridViewTextBoxColumn 'Column2
    Friend WithEvents ThirdColumn As DataGridViewTextBoxColumn 'Column3
    Friend WithEvents FifthColumn As DataGridViewTextBoxColumn 'Column5
    Friend WithEvents GridContextMenu As ContextMenuStrip 'ContextMenuStrip1
    Friend WithEvents CopyMenuItem As ToolStripMenuItem 'CopyToolStripMenuItem
    Friend WithEvents SecondaryButton As Button 'Button2
    Friend WithEvents CountLabel As Label 'Label10
End Class
