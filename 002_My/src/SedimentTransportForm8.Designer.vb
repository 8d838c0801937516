<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SedimentTransportForm8
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    Friend WithEvents PrimaryButton As Button
    Friend WithEvents PrefConfigTextBox As TextBox
    Friend WithEvents InfoLabel As Label
    Friend WithEvents UnitLabel As Label
    Friend WithEvents FunctionComboBox As ComboBox
    Friend WithEvents SecondaryButton As Button
    Friend WithEvents TertiaryButton As Button
    Friend WithEvents SearchTextBox As TextBox
    Friend WithEvents DetailLabel As Label
    Friend WithEvents RemoveButton As Button
    Friend WithEvents AddButton As Button
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents ActionColumn As DataGridViewButtonColumn
    Friend WithEvents NotesColumn As DataGridViewTextBoxColumn
    Friend WithEvents RowContextMenu As ContextMenuStrip
    Friend WithEvents SetTransportFunctionMenuItem As ToolStripMenuItem
    Friend WithEvents CloseButton As Button
End Class
