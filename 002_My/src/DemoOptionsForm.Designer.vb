<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DemoOptionsForm
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents DemSpPowerTrackBar As TrackBar
    Friend WithEvents Label4 As Label
    Friend WithEvents DemSpShinTrackBar As TrackBar
    Friend WithEvents DemScTextBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents DemBrightnessTrackBar As TrackBar
    Friend WithEvents Label1 As Label
    Friend WithEvents DemTransTrackBar As TrackBar
    Friend WithEvents DemDiffRadioButton As RadioButton
    Friend WithEvents DemPhongRadioButton As RadioButton
    Friend WithEvents Button6 As Button
    Friend WithEvents Label5 As Label
End Class
