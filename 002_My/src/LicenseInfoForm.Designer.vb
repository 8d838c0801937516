<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LicenseInfoForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelHeader As Panel
    Friend WithEvents LabelTitle As Label
    Friend WithEvents LabelSubtitle As Label
    Friend WithEvents LabelMessage As Label
    Friend WithEvents LabelPlanCaption As Label
    Friend WithEvents LabelPlanValue As Label
    Friend WithEvents LabelLimitationCaption As Label
    Friend WithEvents LabelLimitationValue As Label
    Friend WithEvents LabelDevicesCaption As Label
    Friend WithEvents LabelDevicesValue As Label
    Friend WithEvents LabelThisDeviceCaption As Label
    Friend WithEvents LabelThisDeviceValue As Label
    Friend WithEvents PanelButtons As Panel
    Friend WithEvents ButtonContact As Button
    Friend WithEvents ButtonUpgrade As Button
    Friend WithEvents ButtonClose As Button
    Friend WithEvents PictureBoxWarning As PictureBox
End Class
