<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LoadProgressForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LoadProgressBar As ProgressBar
    Friend WithEvents StatusLabel As Label
    Friend WithEvents LoadWorker As System.ComponentModel.BackgroundWorker
End Class
