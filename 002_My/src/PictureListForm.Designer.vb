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
