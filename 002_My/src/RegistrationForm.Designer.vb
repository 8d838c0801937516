<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegistrationForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstNameLabel As System.Windows.Forms.Label
    Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameLabel As System.Windows.Forms.Label
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordLabel As System.Windows.Forms.Label
    Friend WithEvents ConfirmPasswordLabel As System.Windows.Forms.Label
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents ConfirmPasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents OrganizationLabel As System.Windows.Forms.Label
    Friend WithEvents RoleLabel As System.Windows.Forms.Label
    Friend WithEvents OrganizationBox As System.Windows.Forms.TextBox
    Friend WithEvents RoleBox As System.Windows.Forms.TextBox
    Friend WithEvents ReasonLabel As System.Windows.Forms.Label
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
    Friend WithEvents CountdownTimer As System.Windows.Forms.Timer
    Friend WithEvents WhyLabel As System.Windows.Forms.Label
    Friend WithEvents WhyBox As System.Windows.Forms.ComboBox
    Friend WithEvents HowBox As System.Windows.Forms.ComboBox
    Friend WithEvents HowLabel As System.Windows.Forms.Label
    Friend WithEvents CaptchaImage As System.Windows.Forms.PictureBox
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents CaptchaLabel As System.Windows.Forms.Label
    Friend WithEvents CaptchaBox As System.Windows.Forms.TextBox
    Friend WithEvents SendWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents SendProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents ButtonPanel As Panel
    Friend WithEvents StatusLabel As Label
End Class
