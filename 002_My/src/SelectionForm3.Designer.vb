<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectionForm3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Combo_BISHOP As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Combo_LAURSEN As ComboBox
    Friend WithEvents Label29 As Label
    Friend WithEvents Combo_HANSEN As ComboBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Combo_HABIBI As ComboBox
    Friend WithEvents Label31 As Label
    Friend WithEvents Combo_SINA As ComboBox
    Friend WithEvents Label32 As Label
    Friend WithEvents Combo_LIM As ComboBox
    Friend WithEvents Label33 As Label
    Friend WithEvents Combo_WU As ComboBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Combo_SIMOES As ComboBox
    Friend WithEvents Label35 As Label
    Friend WithEvents Combo_KARIM As ComboBox
    Friend WithEvents Label36 As Label
    Friend WithEvents Combo_BROWNLIE As ComboBox
    Friend WithEvents Label37 As Label
    Friend WithEvents Combo_GRAF As ComboBox
    Friend WithEvents Label38 As Label
    Friend WithEvents Combo_ACKERS As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Combo_YANG As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Combo_CHANG As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Combo_SAM As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Combo_VAN As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Combo_TOF As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Combo_BAGN As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Combo_SEMEP As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Combo_EIN As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Button4 As Button
End Class
