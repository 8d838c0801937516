<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectionForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label2 As Label
    Friend WithEvents Combo_HABIBI As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Combo_WU As ComboBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Combo_BIJKER As ComboBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Combo_CHANG As ComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Combo_BROOKS As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Combo_LANE As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Combo_WIUFF As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Combo_SAM As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Combo_VAN As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Combo_TOF As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Combo_RODI As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Combo_BAGN As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Combo_SEMEP As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Combo_EIN As ComboBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button4 As Button

End Class
