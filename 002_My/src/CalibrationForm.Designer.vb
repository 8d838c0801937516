<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CalibrationForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents ParameterColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents ActionColumn As DataGridViewButtonColumn
    Friend WithEvents NoteColumn As DataGridViewTextBoxColumn
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents RunButton As Button
    Friend WithEvents ExplorationWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SecondLabel As Label
    Friend WithEvents RiverCombo As ComboBox
    Friend WithEvents TenthLabel As Label
    Friend WithEvents Cal_mode As ComboBox
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents CancelButton As Button
    Friend WithEvents ApplyButton As Button
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents FirstCombo As ComboBox
    Friend WithEvents FourthLabel As Label
    Friend WithEvents SecondCombo As ComboBox
    Friend WithEvents FifthLabel As Label
    Friend WithEvents FourthButton As Button
    Friend WithEvents FifthButton As Button
    Friend WithEvents GeneticWorker As System.ComponentModel.BackgroundWorker
End Class
