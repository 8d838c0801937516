<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroupEditorForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupDataGridView As DataGridView
    Friend WithEvents GroupListBox As ListBox
    Friend WithEvents GroupSplitContainer As SplitContainer
    Friend WithEvents GroupContextMenu As ContextMenuStrip
    Friend WithEvents AddGroupMenuItem As ToolStripMenuItem
    Friend WithEvents RemoveSelectedGroupMenuItem As ToolStripMenuItem
    Friend WithEvents ClearAllMenuItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents RenameSelectedGroupMenuItem As ToolStripMenuItem
    Friend WithEvents FirstButton As Button
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As DataGridViewComboBoxColumn
End Class
