<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SurfaceEffectsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents RbWsePhong As RadioButton
    Friend WithEvents RbWseDiff As RadioButton
    Friend WithEvents TbWseTrans As TrackBar
    Friend WithEvents Label1 As Label
    Friend WithEvents TbWseBrightness As TrackBar
    Friend WithEvents Label2 As Label
    Friend WithEvents ChWseHistogram As CheckBox
    Friend WithEvents RbWseSc As RadioButton
    Friend WithEvents RbWseT As RadioButton
    Friend WithEvents WseSc As TextBox
    Friend WithEvents WseTexture As ComboBox
    Friend WithEvents ChWseReverse As CheckBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TbWseSpShin As TrackBar
    Friend WithEvents Label4 As Label
    Friend WithEvents TbWseSpPower As TrackBar
    Friend WithEvents Label3 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
End Class
