<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClassEntryForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents PiLabel As System.Windows.Forms.Label
    Friend WithEvents DiLabel As System.Windows.Forms.Label
    Friend WithEvents ClassNumLabel As System.Windows.Forms.Label
    Friend WithEvents PiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ClassNumBox As System.Windows.Forms.TextBox
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
End Class
