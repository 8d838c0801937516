<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class OptionsForm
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

    Friend WithEvents DetailsGroup As GroupBox
    Friend WithEvents EnableCheckBox As CheckBox
    Friend WithEvents CancelButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents PathLabel As Label
    Friend WithEvents BrowseButton As Button
    Friend WithEvents StartButton As Button
    Friend WithEvents SourceGroup As GroupBox
    Friend WithEvents FormatComboBox As ComboBox
    Friend WithEvents FormatLabel As Label
    Friend WithEvents ScanWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressIndicator As ProgressBar
    Friend WithEvents FirstRadio As RadioButton
    Friend WithEvents SecondRadio As RadioButton
    Friend WithEvents TitleLabel As Label
    Friend WithEvents VerifyCheckBox As CheckBox
    Friend WithEvents OverwriteCheckBox As CheckBox
    Friend WithEvents CountLabel As Label
    Friend WithEvents NameLabel As Label
    Friend WithEvents LimitLabel As Label
    Friend WithEvents LimitUpDown As NumericUpDown
End Class
