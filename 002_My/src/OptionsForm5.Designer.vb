<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsForm5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstButton As Windows.Forms.Button
    Friend WithEvents ThirdButton As Windows.Forms.Button
    Friend WithEvents SecondButton As Windows.Forms.Button
    Friend WithEvents FirstLabel As Windows.Forms.Label
    Friend WithEvents FirstGroupBox As Windows.Forms.GroupBox
    Friend WithEvents ThirdLabel As Windows.Forms.Label
    Friend WithEvents ProgressBar As Windows.Forms.ProgressBar
    Friend WithEvents SecondLabel As Windows.Forms.Label
    Friend WithEvents SecondGroupBox As Windows.Forms.GroupBox
    Friend WithEvents ComboBox11 As Windows.Forms.ComboBox
    Friend WithEvents FifthButton As Windows.Forms.Button
    Friend WithEvents Label41 As Windows.Forms.Label
    Friend WithEvents Label17 As Windows.Forms.Label
    Friend WithEvents SecondTextBox As Windows.Forms.TextBox
    Friend WithEvents ThirdGroupBox As Windows.Forms.GroupBox
    Friend WithEvents ComboBox13 As Windows.Forms.ComboBox
    Friend WithEvents SeventhButton As Windows.Forms.Button
    Friend WithEvents Label43 As Windows.Forms.Label
    Friend WithEvents FourthGroupBox As Windows.Forms.GroupBox
    Friend WithEvents ComboBox7 As Windows.Forms.ComboBox
    Friend WithEvents Button14 As Windows.Forms.Button
    Friend WithEvents Label31 As Windows.Forms.Label
End Class
