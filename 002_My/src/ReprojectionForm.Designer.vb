<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ReprojectionForm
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

    Friend WithEvents TargetCrsBox As ComboBox
    Friend WithEvents FifthButton As Button
    Friend WithEvents SecondLabel As Label
    Friend WithEvents SecondButton As Button
    Friend WithEvents FirstButton As Button
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
End Class
