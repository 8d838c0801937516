<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SelectionForm10
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StatusLabel As Label
    Friend WithEvents ItemList As CheckedListBox
    Friend WithEvents OkButton As Button
    Friend WithEvents CancelButton As Button
End Class
