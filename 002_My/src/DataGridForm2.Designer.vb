<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataGridForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HeaderLabel As Label
    Friend WithEvents DataGrid As DataGridView
    Friend WithEvents FirstLabel As Label
    Friend WithEvents SecondLabel As Label
    Friend WithEvents ActionButton As Button
    Friend WithEvents Picture As PictureBox
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As DataGridViewTextBoxColumn
    Friend WithEvents FifthColumn As DataGridViewTextBoxColumn
End Class
