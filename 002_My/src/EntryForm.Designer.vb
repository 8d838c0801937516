<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EntryForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents InputOne As System.Windows.Forms.TextBox
    Friend WithEvents InputTwo As System.Windows.Forms.TextBox
    Friend WithEvents InputThree As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents InputFour As System.Windows.Forms.TextBox
    Friend WithEvents InputFive As System.Windows.Forms.TextBox
    Friend WithEvents PromptLabel As System.Windows.Forms.Label

End Class
