<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SedimentTransportForm3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SuspendLayout()
        '
        'SedimentTransportForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Name = "SedimentTransportForm3"
        Me.Text = "SedimentTransportForm3"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents Label1 As Label
    Friend WithEvents MethodsGroup As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Method3Combo As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Method2Combo As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Method1Combo As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents MenuStrip As MenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents HelpMenuItem As ToolStripMenuItem
    Friend WithEvents ViewHelpMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents AboutMenuItem As ToolStripMenuItem
    Friend WithEvents StatusStrip As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ProgressBar As ToolStripProgressBar
    Friend WithEvents ProgressLabel As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As ToolStripStatusLabel
    Friend WithEvents ProgressBar2 As ToolStripProgressBar
    Friend WithEvents ProgressLabel2 As ToolStripStatusLabel
    Friend WithEvents ProgressLabel3 As ToolStripStatusLabel
    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox As PictureBox
    Friend WithEvents Panel As Panel
    Friend WithEvents DataFilterText As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents DataFilter2Text As Label
    Friend WithEvents ChStartButton As Button
    Friend WithEvents AutoMethodFinderWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents DataGridView As DataGridView
    Friend WithEvents CancelButton As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents GaAutoRadio As RadioButton
    Friend WithEvents GaManualRadio As RadioButton
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Button4 As Button
    Friend WithEvents GaManualWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripStatusLabel6 As ToolStripStatusLabel
    Friend WithEvents ReportGaLabel As ToolStripStatusLabel
    Friend WithEvents GaAutoWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents MainCancelButton As Button
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column2 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column7 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents Column8 As DataGridViewTextBoxColumn
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents AccuracySettingsMenuItem As ToolStripMenuItem
    Friend WithEvents GaSettingsMenuItem As ToolStripMenuItem
    Friend WithEvents DataFilterSettingsMenuItem As ToolStripMenuItem
End Class
