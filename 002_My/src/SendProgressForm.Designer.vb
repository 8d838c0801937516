<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SendProgressForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UserLabel As Label
    Friend WithEvents PasswordLabel As Label
    Friend WithEvents PasswordBox As MaskedTextBox
    Friend WithEvents TimeLabel As Label
    Friend WithEvents CountLabel As Label
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents CloseButton As Button
    Friend WithEvents ElapsedTimer As System.Windows.Forms.Timer
    Friend WithEvents SpeedLabel As Label
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ProgressPanel As Panel
    Friend WithEvents SendProgressBar As ProgressBar
    Friend WithEvents SendWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents AttachWorker As System.ComponentModel.BackgroundWorker
End Class
