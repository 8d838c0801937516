<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LineParametersForm
    Inherits System.Windows.Forms.Form

    'Windows Form Designer tarafından gereklidir.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents StartXLabel As System.Windows.Forms.Label
    Friend WithEvents StartXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StartPointGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StartYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StartYLabel As System.Windows.Forms.Label
    Friend WithEvents EndPointGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EndYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EndXLabel As System.Windows.Forms.Label
    Friend WithEvents EndXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeltaXLabel As System.Windows.Forms.Label
    Friend WithEvents DeltaXTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeltaYLabel As System.Windows.Forms.Label
    Friend WithEvents DeltaYTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SlopeLabel As System.Windows.Forms.Label
    Friend WithEvents SlopeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LengthLabel As System.Windows.Forms.Label
    Friend WithEvents LengthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents CalculateButton As System.Windows.Forms.Button
End Class
