<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorSummaryForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
    Friend WithEvents SharesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents QErrorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QErrorTitleLabel As System.Windows.Forms.Label
    Friend WithEvents TotalErrorTitleLabel As System.Windows.Forms.Label
    Friend WithEvents TotalErrorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxErrorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents SecondCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FourthCaptionLabel As System.Windows.Forms.Label
End Class
