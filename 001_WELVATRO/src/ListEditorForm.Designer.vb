<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ListEditorForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ItemListBox As ListBox
    Friend WithEvents AddButton As Button
    Friend WithEvents RemoveButton As Button
    Friend WithEvents SaveButton As Button
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents HintToolTip As ToolTip
    Friend WithEvents FooterLabel As Label
    Friend WithEvents FilterComboBox As ComboBox
End Class
