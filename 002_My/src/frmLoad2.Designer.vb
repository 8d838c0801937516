Namespace Project_Files

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
    Partial Class frmLoad2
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

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()>
        Private Sub InitializeComponent()
            Me.CircularProgressBar1 = New CircularProgressBar.CircularProgressBar()
            Me.SuspendLayout()
            '
            'CircularProgressBar1
            '
            Me.CircularProgressBar1.Dock = System.Windows.Forms.DockStyle.Fill
            Me.CircularProgressBar1.Location = New System.Drawing.Point(0, 0)
            Me.CircularProgressBar1.Name = "CircularProgressBar1"
            Me.CircularProgressBar1.Size = New System.Drawing.Size(284, 261)
            Me.CircularProgressBar1.TabIndex = 0
            '
            'frmLoad2
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(284, 261)
            Me.Controls.Add(Me.CircularProgressBar1)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.Name = "frmLoad2"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.ResumeLayout(False)

        End Sub

        Friend WithEvents CircularProgressBar1 As CircularProgressBar.CircularProgressBar
    End Class

End Namespace
