<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BatchRunForm2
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

    Friend WithEvents SettingsGroup As GroupBox
    Friend WithEvents EnableCheckBox As CheckBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents PathLabel As Label
    Friend WithEvents CancelButton As Button
    Friend WithEvents StartButton As Button
    Friend WithEvents ProgressGroup As GroupBox
    Friend WithEvents StatusLabel As Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents StopButton As Button
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents ValueTextBox As TextBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents OverwriteCheckBox As CheckBox
    Friend WithEvents DetailLabel As Label
End Class
