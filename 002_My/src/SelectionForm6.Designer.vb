<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SelectionForm6
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents LaursenBox As ComboBox
    Friend WithEvents Label29 As Label
    Friend WithEvents HansenBox As ComboBox
    Friend WithEvents Label30 As Label
    Friend WithEvents HabibiBox As ComboBox
    Friend WithEvents Label31 As Label
    Friend WithEvents SinaBox As ComboBox
    Friend WithEvents Label32 As Label
    Friend WithEvents LimBox As ComboBox
    Friend WithEvents Label33 As Label
    Friend WithEvents WuBox As ComboBox
    Friend WithEvents Label34 As Label
    Friend WithEvents SimoesBox As ComboBox
    Friend WithEvents Label35 As Label
    Friend WithEvents KarimBox As ComboBox
    Friend WithEvents Label36 As Label
    Friend WithEvents BrownlieBox As ComboBox
    Friend WithEvents Label37 As Label
    Friend WithEvents GrafBox As ComboBox
    Friend WithEvents Label38 As Label
    Friend WithEvents AckersBox As ComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents YangBox As ComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents ChangBox As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents SamBox As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents VanBox As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TofBox As ComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents BagnBox As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents SemepBox As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents EinBox As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents GeneralBox As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents BishopBox As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents SlLabel As Label
    Friend WithEvents BlLabel As Label
    Friend WithEvents BmLabel As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Button6 As Button
End Class
