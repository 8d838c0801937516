<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ExpressionBuilderForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Required designer variable.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FieldsLabel As Label
    Friend WithEvents FieldsListBox As ListBox
    Friend WithEvents ValuesLabel As Label
    Friend WithEvents ValuesListBox As ListBox
    Friend WithEvents ValuesNoteLabel As Label
    Friend WithEvents OpEqButton As Button
    Friend WithEvents OpNeButton As Button
    Friend WithEvents OpLtButton As Button
    Friend WithEvents OpGtButton As Button
    Friend WithEvents OpLeButton As Button
    Friend WithEvents OpGeButton As Button
    Friend WithEvents OpAndButton As Button
    Friend WithEvents OpOrButton As Button
    Friend WithEvents OpNotButton As Button
    Friend WithEvents OpPlusButton As Button
    Friend WithEvents OpOpenButton As Button
    Friend WithEvents OpCloseButton As Button
    Friend WithEvents ExprLabel As Label
    Friend WithEvents ExprTextBox As TextBox
    Friend WithEvents TestButton As Button
    Friend WithEvents ClearButton As Button
    Friend WithEvents ResultLabel As Label
    Friend WithEvents OkButton As Button
    Friend WithEvents CancelButton As Button
End Class
