Partial Class ProgressDialog2
    Inherits System.Windows.Forms.Form

    Private ReadOnly StatusLabel As System.Windows.Forms.Label
    Private ReadOnly ProgressMeter As System.Windows.Forms.ProgressBar
    Private WithEvents Worker As System.ComponentModel.BackgroundWorker
    Private WithEvents CancelBtn As System.Windows.Forms.Button
End Class
