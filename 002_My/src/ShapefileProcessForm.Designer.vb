Partial Class ShapefileProcessForm
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ProcessButton As Button
    Friend WithEvents ProcessWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProcessProgress As ProgressBar
    Friend WithEvents StatusLabel As Label
    Friend WithEvents PrimaryCombo As ComboBox
    Friend WithEvents SecondaryCombo As ComboBox
    Friend WithEvents ComboLabel As Label
    Friend WithEvents TertiaryCombo As ComboBox
    Friend WithEvents HelpTips As ToolTip
End Class
