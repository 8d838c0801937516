<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegressionForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InputLabel As System.Windows.Forms.Label
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents MainWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents MpmWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToffaletiWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents SecondaryLabel As System.Windows.Forms.Label
    Friend WithEvents RegressionWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents HydraulicRegressionWorker As System.ComponentModel.BackgroundWorker
End Class
