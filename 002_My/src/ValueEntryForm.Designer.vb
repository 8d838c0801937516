<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValueEntryForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents ValueLabelOne As System.Windows.Forms.Label
    Friend WithEvents ValueLabelTwo As System.Windows.Forms.Label
    Friend WithEvents ValueLabelThree As System.Windows.Forms.Label
    Friend WithEvents ValueLabelFour As System.Windows.Forms.Label
    Friend WithEvents ValueLabelFive As System.Windows.Forms.Label
    Friend WithEvents ValueLabelSix As System.Windows.Forms.Label
    Friend WithEvents ValueLabelSeven As System.Windows.Forms.Label
    Friend WithEvents ValueLabelEight As System.Windows.Forms.Label
    Friend WithEvents ValueLabelNine As System.Windows.Forms.Label
    Friend WithEvents ValueLabelTen As System.Windows.Forms.Label
    Friend WithEvents ValueLabelEleven As System.Windows.Forms.Label
    Friend WithEvents ValueLabelTwelve As System.Windows.Forms.Label
    Friend WithEvents ValueLabelThirteen As System.Windows.Forms.Label
    Friend WithEvents ValueLabelFourteen As System.Windows.Forms.Label
    Friend WithEvents ValueLabelFifteen As System.Windows.Forms.Label
    Friend WithEvents ValueLabelSixteen As System.Windows.Forms.Label
    Friend WithEvents ValueLabelSeventeen As System.Windows.Forms.Label
    Friend WithEvents ValueLabelEighteen As System.Windows.Forms.Label
    Friend WithEvents ValueLabelNineteen As System.Windows.Forms.Label
    Friend WithEvents ValueLabelTwenty As System.Windows.Forms.Label
End Class
