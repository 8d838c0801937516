<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PromptLabel As Label
    Friend WithEvents InputTextBox As TextBox
    Friend WithEvents SubmitButton As Button
    Friend WithEvents SecondPromptLabel As Label
    Friend WithEvents SecondInputTextBox As TextBox
End Class
