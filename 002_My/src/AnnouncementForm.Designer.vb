<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnnouncementForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents ANN_Type_N1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents DesTxt As RichTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ANN_Type_1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ANN_Type_10 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ANN_Type3 As System.ComponentModel.BackgroundWorker
End Class
