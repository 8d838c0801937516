<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CrsDetailsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CrsTreeView As Windows.Forms.TreeView
    Friend WithEvents DetailsGroupBox As GroupBox
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents NameLabel As Label
    Friend WithEvents TypeLabel As Label
    Friend WithEvents TypeTextBox As TextBox
    Friend WithEvents EpsgLabel As Label
    Friend WithEvents EpsgTextBox As TextBox
    Friend WithEvents CrsLabel As Label
    Friend WithEvents CrsTextBox As TextBox
    Friend WithEvents FirstButton As Button
    Friend WithEvents SecondButton As Button
    Friend WithEvents FifthButton As Button
    Friend WithEvents ThirdButton As Button
End Class
