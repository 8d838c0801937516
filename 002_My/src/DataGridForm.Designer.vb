<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DataGridForm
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

    Friend WithEvents Button3 As Windows.Forms.Button

    Friend WithEvents Button2 As Windows.Forms.Button

    Friend WithEvents ComboBox1 As Windows.Forms.ComboBox

    Friend WithEvents Label1 As Windows.Forms.Label

    Friend WithEvents DataGridView1 As Windows.Forms.DataGridView
    Friend WithEvents ContextMenuStrip1 As Windows.Forms.ContextMenuStrip
    Friend WithEvents CutToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PartSeprator As Windows.Forms.ToolStripSeparator
    Friend WithEvents SetValuesPart As Windows.Forms.ToolStripMenuItem
    Friend WithEvents Column1 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column3 As Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column4 As Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column7 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column13 As Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column5 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column15 As Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column10 As Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As Windows.Forms.DataGridViewCheckBoxColumn
End Class
