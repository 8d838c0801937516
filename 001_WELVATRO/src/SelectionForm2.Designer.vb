<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectionForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SourceLabel As Label
    Friend WithEvents FirstComboBox As ComboBox
    Friend WithEvents SecondComboBox As ComboBox
    Friend WithEvents ValueTextBox As TextBox
    Friend WithEvents ConfirmButton As Button
End Class
