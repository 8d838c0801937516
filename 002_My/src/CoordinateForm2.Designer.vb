<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CoordinateForm2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstLabel As Label
    Friend WithEvents SecondLabel As Label
    Friend WithEvents SecondTextBox As TextBox
    Friend WithEvents LongitudeBox As TextBox
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents LatitudeBox As TextBox
    Friend WithEvents FourthLabel As Label
    Friend WithEvents FifthTextBox As TextBox
    Friend WithEvents FifthLabel As Label
    Friend WithEvents ConfirmButton As Button
    Friend WithEvents SystemComboBox As ComboBox
End Class
