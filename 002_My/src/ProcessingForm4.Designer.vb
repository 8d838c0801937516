<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProcessingForm4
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

    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents EnableCheck As CheckBox
    Friend WithEvents ThirdButton As Button
    Friend WithEvents FirstTextBox As TextBox
    Friend WithEvents FifthLabel As Label
    Friend WithEvents SecondButton As Button
    Friend WithEvents FirstButton As Button
    Friend WithEvents FirstGroup As GroupBox
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Progress As ProgressBar
    Friend WithEvents FirstLabel As Label
    Friend WithEvents FirstCombo As ComboBox
    Friend WithEvents SecondTextBox As TextBox
    Friend WithEvents FourthLabel As Label
    Friend WithEvents ThirdCombo As ComboBox
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents SecondCombo As ComboBox
    Friend WithEvents SecondLabel As Label
    Friend WithEvents FourthCombo As ComboBox
    Friend WithEvents SixthLabel As Label
End Class
