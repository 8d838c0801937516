<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportOptionsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Label2 As Label
    Friend WithEvents NumericUpDown8 As NumericUpDown
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents Label24 As Label
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents NumericUpDown9 As NumericUpDown
End Class
