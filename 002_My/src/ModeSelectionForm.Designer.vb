<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ModeSelectionForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SecondModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FirstModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents ProcessWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
    Friend WithEvents ThirdModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
End Class
