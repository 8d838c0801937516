<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm9
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TitleLabel As Label
    Friend WithEvents HeaderPanel As Panel
    Friend WithEvents CloseButton As Button
    Friend WithEvents VersionLabel As Label
    Friend WithEvents CopyrightLabel As Label
    Friend WithEvents BodyPanel As Panel
    Friend WithEvents FooterPanel As Panel
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents LogoPictureBox As PictureBox
    Friend WithEvents DetailLabelOne As Label
    Friend WithEvents DetailLabelTwo As Label
    Friend WithEvents DetailLabelThree As Label
    Friend WithEvents QrPictureBox As PictureBox
    Friend WithEvents DonateButton As Button
    Friend WithEvents DonatePanel As Panel
    Friend WithEvents NoteLabelOne As Label
    Friend WithEvents NoteLabelTwo As Label
    Friend WithEvents NoteLabelThree As Label
    Friend WithEvents ShowOnStartupCheckBox As CheckBox
End Class
