<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConfigurationForm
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

    Friend WithEvents SourceGroup As GroupBox
    Friend WithEvents SourceLabel As Label
    Friend WithEvents FormatComboBox As ComboBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents OutputGroup As GroupBox
    Friend WithEvents OutputLabel As Label
    Friend WithEvents FormatLabel As Label
    Friend WithEvents LimitTextBox As TextBox
    Friend WithEvents LimitLabel As Label
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents NameLabel As Label
    Friend WithEvents DetailsGroup As GroupBox
    Friend WithEvents EnableCheckBox As CheckBox
    Friend WithEvents CancelButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents PathLabel As Label
    Friend WithEvents HintLabel As Label
    Friend WithEvents ProgressIndicator As ProgressBar
    Friend WithEvents StartButton As Button
    Friend WithEvents BrowseButton As Button
    Friend WithEvents ScanWorker As System.ComponentModel.BackgroundWorker
End Class
