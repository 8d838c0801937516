<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileComparisonForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ConfigGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FirstList As System.Windows.Forms.ListBox
    Friend WithEvents SecondList As System.Windows.Forms.ListBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents PreviewButton As System.Windows.Forms.Button
    Friend WithEvents FirstCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FirstComboLabel As System.Windows.Forms.Label
    Friend WithEvents SecondCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondComboLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ComputeWorker As System.ComponentModel.BackgroundWorker
End Class
