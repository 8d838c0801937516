<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm3
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    'Required by the Windows Form Designer
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PromptLabel As System.Windows.Forms.Label
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents AnnotationWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents DescriptionBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
End Class
