<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WarningForm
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

    Friend WithEvents OkButton As Button
    Friend WithEvents CancelButton As Button
    Friend WithEvents MessageLabel As Label
    Friend WithEvents TopPanel As Panel
    Friend WithEvents WarningPicture As PictureBox
    Friend WithEvents DetailsButton As Button
    Friend WithEvents BottomPanel As Panel
    Friend WithEvents TitleLabel As Label
    Friend WithEvents FieldLabel3 As Label
    Friend WithEvents FieldLabel4 As Label
    Friend WithEvents FieldLabel5 As Label
    Friend WithEvents FieldLabel6 As Label
    Friend WithEvents FieldLabel7 As Label
    Friend WithEvents FieldLabel8 As Label
    Friend WithEvents FieldLabel9 As Label
    Friend WithEvents FieldLabel10 As Label
    Friend WithEvents FieldLabel11 As Label
End Class
