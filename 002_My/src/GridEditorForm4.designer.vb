<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GridEditorForm4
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ActionButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ActionButton
        '
        Me.ActionButton.Location = New System.Drawing.Point(197, 226)
        Me.ActionButton.Name = "ActionButton"
        Me.ActionButton.Size = New System.Drawing.Size(75, 23)
        Me.ActionButton.TabIndex = 0
        Me.ActionButton.Text = "Close"
        Me.ActionButton.UseVisualStyleBackColor = True
        '
        'GridEditorForm4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.ActionButton)
        Me.Name = "GridEditorForm4"
        Me.Text = "GridEditorForm4"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents GridView As DataGridView
    Friend WithEvents ActionButton As Button
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents AddRowMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteRowMenuItem As ToolStripMenuItem
    Friend WithEvents FirstSeparator As ToolStripSeparator
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents PasteMenuItem As ToolStripMenuItem
    Friend WithEvents ClearMenuItem As ToolStripMenuItem
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents SecondSeparator As ToolStripSeparator
    Friend WithEvents ExportCsvMenuItem As ToolStripMenuItem
End Class
