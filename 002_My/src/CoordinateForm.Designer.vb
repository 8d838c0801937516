Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CoordinateForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LatitudeLabel As System.Windows.Forms.Label
    Friend WithEvents LatitudeBox As System.Windows.Forms.TextBox
    Friend WithEvents LongitudeBox As System.Windows.Forms.TextBox
    Friend WithEvents LongitudeLabel As System.Windows.Forms.Label
    Friend WithEvents ConvertButton As System.Windows.Forms.Button
End Class
