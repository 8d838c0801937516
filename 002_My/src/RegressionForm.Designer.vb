<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegressionForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RegressionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents InputLabel As System.Windows.Forms.Label
    Friend WithEvents OutputLabel As System.Windows.Forms.Label
    Friend WithEvents InputList As System.Windows.Forms.ListBox
    Friend WithEvents OutputList As System.Windows.Forms.ListBox
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents MainWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RegEqWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ModifyWorkerOne As System.ComponentModel.BackgroundWorker
    Friend WithEvents ModifyWorkerTwo As System.ComponentModel.BackgroundWorker
    Friend WithEvents HydroRegEqWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents HelpToolTip As System.Windows.Forms.ToolTip
End Class
