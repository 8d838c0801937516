<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReprojectionForm2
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

    Friend WithEvents SecondGroupBox As GroupBox
    Friend WithEvents OptionCheckBox As CheckBox
    Friend WithEvents ThirdButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents InfoLabel As Label
    Friend WithEvents SecondButton As Button
    Friend WithEvents FirstButton As Button
    Friend WithEvents FirstGroupBox As GroupBox
    Friend WithEvents FirstComboBox As ComboBox
    Friend WithEvents UnitLabel As Label
    Friend WithEvents SecondComboBox As ComboBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProcessProgressBar As ProgressBar
End Class
