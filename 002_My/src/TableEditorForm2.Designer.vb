<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TableEditorForm2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents AddButton As Windows.Forms.Button
    Friend WithEvents ColumnsGrid As Windows.Forms.DataGridView
    Friend WithEvents GridMenu As Windows.Forms.ContextMenuStrip
    Friend WithEvents AddColumnItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteColumnItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorAfterDelete As Windows.Forms.ToolStripSeparator
    Friend WithEvents EditItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorAfterEdit As Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorAfterPaste As Windows.Forms.ToolStripSeparator
    Friend WithEvents ExportMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportCsvItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoLabel As Windows.Forms.Label
    Friend WithEvents LayoutPanel As Windows.Forms.TableLayoutPanel
    Friend WithEvents CloseButton As Windows.Forms.Button
    Friend WithEvents ModeRadioB As Windows.Forms.RadioButton
    Friend WithEvents ModeRadioA As Windows.Forms.RadioButton
    Friend WithEvents EditDurationItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteDurationItem As Windows.Forms.ToolStripMenuItem
End Class
