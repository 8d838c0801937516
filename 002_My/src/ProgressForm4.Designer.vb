<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProgressForm4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProgressBarControl As ProgressBar
    Friend WithEvents ProgressStatusLabel As Label
    Friend WithEvents ProgressDetailLabel As Label
End Class
