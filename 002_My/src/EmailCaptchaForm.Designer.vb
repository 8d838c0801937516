<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EmailCaptchaForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Friend WithEvents TitleLabel As Label
    Friend WithEvents EmailLabel As Label
    Friend WithEvents CaptchaLabel As Label
    Friend WithEvents EmailTextBox As TextBox
    Friend WithEvents SecondaryButton As Button
    Friend WithEvents CaptchaTextBox As TextBox
    Friend WithEvents StatusLabel As Label
    Friend WithEvents CaptchaImage As PictureBox
    Friend WithEvents PrimaryButton As Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents LoadProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents ContentPanel As Panel
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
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
