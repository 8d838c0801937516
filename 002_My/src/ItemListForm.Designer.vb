<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ItemListForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TitleLabel As Label
    Friend WithEvents ItemsListBox As ListBox
    Friend WithEvents EntryTextBox As TextBox
    Friend WithEvents CountLabel As Label
    Friend WithEvents AddButton As Button
    Friend WithEvents RemoveButton As Button
    Friend WithEvents ClearButton As Button
    Friend WithEvents StatusLabel As Label
    Friend WithEvents SortButton As Button
    Friend WithEvents TotalLabel As Label
    Friend WithEvents AmountTextBox As TextBox
    Friend WithEvents NoteLabel As Label
End Class
