<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SelectionForm5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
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
    Friend WithEvents Combo_general As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents SLlbl As Label
    Friend WithEvents BLlbl As Label
    Friend WithEvents BMlbl As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Button6 As Button
End Class
