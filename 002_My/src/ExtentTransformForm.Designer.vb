<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtentTransformForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents SourceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TargetCrsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FifthButton As System.Windows.Forms.Button
    Friend WithEvents SecondLabel As Label
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents YMaxTextBox As TextBox
    Friend WithEvents YMinTextBox As TextBox
    Friend WithEvents FourthLabel As Label
    Friend WithEvents XMinTextBox As TextBox
    Friend WithEvents FifthLabel As Label
    Friend WithEvents XMaxTextBox As TextBox
    Friend WithEvents SixthLabel As Label
    Friend WithEvents ExtentGroupBox As GroupBox
    Friend WithEvents FirstButton As Button
    Friend WithEvents SecondButton As Button
    Friend WithEvents ThirdButton As Button
End Class
