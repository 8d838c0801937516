<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ComposeMailForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NameLabel As Label
    Friend WithEvents HeadingLabel As Label
    Friend WithEvents EmailLabel As Label
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents EmailTextBox As TextBox
    Friend WithEvents SubjectLabel As Label
    Friend WithEvents SubjectTextBox As TextBox
    Friend WithEvents BodyLabel As Label
    Friend WithEvents CategoryLabel As Label
    Friend WithEvents CategoryComboBox As ComboBox
    Friend WithEvents BodyTextBox As TextBox
    Friend WithEvents AttachmentsListBox As ListBox
    Friend WithEvents RemoveAttachmentButton As Button
    Friend WithEvents CaptionTextBox As TextBox
    Friend WithEvents CaptionLabel As Label
    Friend WithEvents PreviewPictureBox As PictureBox
    Friend WithEvents AttachButton As Button
    Friend WithEvents SendButton As Button
    Friend WithEvents AttachmentsLabel As Label
    Friend WithEvents ZoomTrackBar As TrackBar
    Friend WithEvents ZoomLabel As Label
    Friend WithEvents QualityLabel As Label
    Friend WithEvents AttachmentMenu As ContextMenuStrip
    Friend WithEvents RemoveMenuItem As ToolStripMenuItem
    Friend WithEvents ClearMenuItem As ToolStripMenuItem
    Friend WithEvents StatusLabel As Label
    Friend WithEvents ProgressPanel As Panel
    Friend WithEvents SendProgressBar As ProgressBar
    Friend WithEvents SendWorker As System.ComponentModel.BackgroundWorker
End Class
