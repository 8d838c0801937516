<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PresetExtractForm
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

    Friend WithEvents PresetGrid As DataGridView
    Friend WithEvents TitleLabel As Label
    Friend WithEvents CountLabel As Label
    Friend WithEvents ApplyButton As Button
    Friend WithEvents CloseButton As Button
    Friend WithEvents PreviewBox As PictureBox
    Friend WithEvents PresetGroup As GroupBox
    Friend WithEvents ItemGrid As DataGridView
    Friend WithEvents ItemGroup As GroupBox
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents KeyColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As DataGridViewTextBoxColumn
    Friend WithEvents GridMenu As ContextMenuStrip
    Friend WithEvents ExtractItem As ToolStripMenuItem
End Class
