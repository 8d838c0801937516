<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DetailsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstButton2 As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents FirstLabel2 As System.Windows.Forms.Label
    Friend WithEvents SecondLabel2 As System.Windows.Forms.Label
    Friend WithEvents BackButton2 As System.Windows.Forms.Button
End Class
