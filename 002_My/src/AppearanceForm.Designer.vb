<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AppearanceForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents RB_WSE_Phong As System.Windows.Forms.RadioButton
    Friend WithEvents RB_WSE_Diff As System.Windows.Forms.RadioButton
    Friend WithEvents TB_WSE_Trans As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_WSE_Brightness As System.Windows.Forms.TrackBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ch_WSE_Histogram As System.Windows.Forms.CheckBox
    Friend WithEvents RB_WSE_SC As System.Windows.Forms.RadioButton
    Friend WithEvents RB_WSE_T As System.Windows.Forms.RadioButton
    Friend WithEvents WSE_SC As System.Windows.Forms.TextBox
    Friend WithEvents WSE_Texture As System.Windows.Forms.ComboBox
    Friend WithEvents Ch_WSE_Reverse As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TB_WSE_SpShin As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TB_WSE_SpPower As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
