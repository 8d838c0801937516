<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemPickerForm
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ItemListBox2 As ListBox
    Friend WithEvents FirstButton2 As Button
    Friend WithEvents SecondButton2 As Button
    Friend WithEvents ThirdButton2 As Button
    Friend WithEvents InfoLabel2 As Label
    Friend WithEvents HelpToolTip2 As ToolTip
End Class
