<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PictureListForm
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PictureListBox = New System.Windows.Forms.ListBox()
        Me.FileProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Worker = New System.ComponentModel.BackgroundWorker()
        Me.SuspendLayout()
        '
        'PictureListBox
        '
        Me.PictureListBox.FormattingEnabled = True
        Me.PictureListBox.Location = New System.Drawing.Point(12, 12)
        Me.PictureListBox.Name = "PictureListBox"
        Me.PictureListBox.Size = New System.Drawing.Size(360, 212)
        Me.PictureListBox.TabIndex = 0
        '
        'FileProgressBar
        '
        Me.FileProgressBar.Location = New System.Drawing.Point(12, 232)
        Me.FileProgressBar.Name = "FileProgressBar"
        Me.FileProgressBar.Size = New System.Drawing.Size(360, 20)
        Me.FileProgressBar.TabIndex = 1
        '
        'PictureListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 264)
        Me.Controls.Add(Me.FileProgressBar)
        Me.Controls.Add(Me.PictureListBox)
        Me.Name = "PictureListForm"
        Me.Text = "PictureListForm"
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents PictureListBox As ListBox
    Friend WithEvents PictureGroupBox As GroupBox
    Friend WithEvents PreviewPictureBox As PictureBox
    Friend WithEvents SecondGroupBox As GroupBox
    Friend WithEvents ThirdGroupBox As GroupBox
    Friend WithEvents FirstButton As Button
    Friend WithEvents SecondButton As Button
    Friend WithEvents OptionCheckBox As CheckBox
    Friend WithEvents ThirdButton As Button
    Friend WithEvents FifthButton As Button
    Friend WithEvents TargetCrsComboBox As ComboBox
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents DetailLabel As Label
    Friend WithEvents InfoLabel As Label
    Friend WithEvents FileProgressBar As ProgressBar
    Friend WithEvents PictureContextMenu As ContextMenuStrip
    Friend WithEvents AddPicturesMenuItem As ToolStripMenuItem
    Friend WithEvents RemoveSelectedPicturesMenuItem As ToolStripMenuItem
    Friend WithEvents ClearMenuItem As ToolStripMenuItem
    Friend WithEvents TitleLabel As Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SecondCheckBox As CheckBox
End Class
