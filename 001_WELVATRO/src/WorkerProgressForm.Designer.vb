<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkerProgressForm
    Inherits System.Windows.Forms.Form

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstComboBox As ComboBox
    Friend WithEvents SecondComboBox As ComboBox
    Friend WithEvents FirstLabel As Label
    Friend WithEvents SecondLabel As Label
    Friend WithEvents ActionButton As Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressIndicator As ProgressBar
End Class
