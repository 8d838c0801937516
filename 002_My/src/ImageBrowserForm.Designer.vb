<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ImageBrowserForm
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

    Friend WithEvents SourceComboBox As ComboBox
    Friend WithEvents EnableCheck As CheckBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents PathLabel As Label
    Friend WithEvents StartButton As Button
    Friend WithEvents StopButton As Button
    Friend WithEvents ProgressIndicator As ProgressBar
    Friend WithEvents StatusLabel As Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressGroup As GroupBox
    Friend WithEvents OutputTextBox As TextBox
    Friend WithEvents OutputLabel As Label
    Friend WithEvents CopyButton As Button
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents ThresholdSpinner As NumericUpDown
    Friend WithEvents TitleLabel As Label
    Friend WithEvents UnitLabel As Label
    Friend WithEvents CountLabel As Label
    Friend WithEvents ItemsList As ListBox
    Friend WithEvents ItemsMenu As ContextMenuStrip
    Friend WithEvents ClearMenuItem As ToolStripMenuItem
End Class
