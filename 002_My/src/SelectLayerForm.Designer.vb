<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectLayerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LayerLabel As Label
    Friend WithEvents LayerComboBox As ComboBox
    Friend WithEvents OkButton As Button
End Class
