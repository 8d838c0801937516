<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataExportForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents RecordGrid As DataGridView
    Friend WithEvents TitleLabel As Label
    Friend WithEvents SourceComboBox As ComboBox
    Friend WithEvents TargetComboBox As ComboBox
    Friend WithEvents StatusLabel As Label
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents KeyColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents AddRowMenuItem As ToolStripMenuItem
    Friend WithEvents FirstSeparator As ToolStripSeparator
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents PasteMenuItem As ToolStripMenuItem
    Friend WithEvents SecondSeparator As ToolStripSeparator
    Friend WithEvents ExportCsvMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteRowsMenuItem As ToolStripMenuItem
End Class
