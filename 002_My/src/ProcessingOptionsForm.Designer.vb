<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProcessingOptionsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SecondOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FirstOptionRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents ProcessWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
End Class
