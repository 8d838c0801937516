<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PipeSettingsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ComboBox0 As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents DownInvertTxt As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents RiseTxt As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ShapeCombo As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents UpInvertTxt As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents SpanDiameterTxt As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents WallThickTxt As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
End Class
