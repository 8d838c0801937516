<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EntryDetailsForm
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

    Friend WithEvents SearchButton As Button
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents NameLabel As Label
    Friend WithEvents SaveButton As Button
    Friend WithEvents TitleLabel As Label
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents AmountLabel As Label
    Friend WithEvents AmountTextBox As TextBox
    Friend WithEvents CodeLabel As Label
    Friend WithEvents CodeTextBox As TextBox
    Friend WithEvents DateTextBox As TextBox
    Friend WithEvents DateLabel As Label
    Friend WithEvents StatusLabel As Label
    Friend WithEvents StatusComboBox As ComboBox
    Friend WithEvents TypeLabel As Label
    Friend WithEvents ResetButton As Button
    Friend WithEvents DetailsGroupBox As GroupBox
    Friend WithEvents QuantityLabel As Label
    Friend WithEvents QuantityTextBox As TextBox
    Friend WithEvents RateLabel As Label
    Friend WithEvents RateNumericUpDown As NumericUpDown
    Friend WithEvents ReferenceLabel As Label
    Friend WithEvents CategoryComboBox As ComboBox
    Friend WithEvents CategoryLabel As Label
    Friend WithEvents RegionComboBox As ComboBox
    Friend WithEvents RegionLabel As Label
    Friend Shadows WithEvents CancelButton As Button
End Class
