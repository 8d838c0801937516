<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DescriptionForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents DescriptionTextBox As RichTextBox
    Friend WithEvents SaveButton As Button
    Friend WithEvents TitleTextBox As TextBox
    Friend WithEvents TitleLabel As Label
    <Global.System.Diagnostics.DebuggerNonUserCode()>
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

End Class
