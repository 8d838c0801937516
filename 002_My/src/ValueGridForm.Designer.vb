<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ValueGridForm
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

    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents SourceSelector As ComboBox
    Friend WithEvents SourceLabel As Label
    Friend WithEvents CategorySelector As ComboBox
    Friend WithEvents CategoryLabel As Label
    Friend WithEvents RefreshButton As Button
    Friend WithEvents ApplyButton As Button
    Friend WithEvents StatusLabel As Label
    Friend WithEvents StatusSelector As ComboBox
    Friend WithEvents ExportButton As Button
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents NotesColumn As DataGridViewTextBoxColumn
    Friend WithEvents DateColumn As DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalColumn As DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn As DataGridViewTextBoxColumn
    Friend WithEvents PriceColumn As DataGridViewTextBoxColumn
    Friend WithEvents TaxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EditColumn As DataGridViewButtonColumn
    Friend WithEvents DeleteColumn As DataGridViewButtonColumn
    Friend WithEvents DescriptionColumn As DataGridViewTextBoxColumn
    Friend WithEvents SelectedColumn As DataGridViewCheckBoxColumn
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents CutItem As ToolStripMenuItem
    Friend WithEvents CopyItem As ToolStripMenuItem
    Friend WithEvents PasteItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents SetValuesItem As ToolStripMenuItem
End Class
