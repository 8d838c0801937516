<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ExportForm4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstCheckBox As CheckBox
    Friend WithEvents ThirdButton As Button
    Friend WithEvents FirstTextBox As TextBox
    Friend WithEvents FifthLabel As Label
    Friend WithEvents FirstButton As Button
    Friend WithEvents SecondButton As Button
    Friend WithEvents ExportProgress As ProgressBar
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
End Class
