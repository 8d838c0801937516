<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EvaluationForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents GrShares As GroupBox
    Friend WithEvents QErrTxt As TextBox
    Friend WithEvents Label24 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents TotalErrTxt As TextBox
    Friend WithEvents MaxErrTxt As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents EvaMode As ComboBox
    Friend WithEvents HighLandaMcTxt As TextBox
    Friend WithEvents LowLandaMcTxt As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents GrN As GroupBox
    Friend WithEvents HighNrfpTxt As TextBox
    Friend WithEvents HighNMcTxt As TextBox
    Friend WithEvents HighNlfpTxt As TextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents LowNrfpTxt As TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents LowNMcTxt As TextBox
    Friend WithEvents LowNlfpTxt As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents GrBeta As GroupBox
    Friend WithEvents HighBrfpTxt As TextBox
    Friend WithEvents HighBMcTxt As TextBox
    Friend WithEvents HighBlfpTxt As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents LowBrfpTxt As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents LowBMcTxt As TextBox
    Friend WithEvents LowBlfpTxt As TextBox
    Friend WithEvents Label1235 As Label
    Friend WithEvents NMode As ComboBox
    Friend WithEvents Combo4Lbl As Label
    Friend WithEvents BetaMode As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents PaN As Panel
    Friend WithEvents PaBeta As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents GrLanda As GroupBox
    Friend WithEvents PaLanda As Panel
    Friend WithEvents HighLandaRfpTxt As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents LowLandaLfpTxt As TextBox
    Friend WithEvents HighLandaLfpTxt As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents LowLandaRfpTxt As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents LandaMode As ComboBox
End Class
