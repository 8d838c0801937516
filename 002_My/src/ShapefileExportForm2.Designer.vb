<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShapefileExportForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ExportButton As Button
    Friend WithEvents FileLabel As Label
    Friend WithEvents FileNameTextBox As TextBox
    Friend WithEvents ScaleLabel As Label
    Friend WithEvents ProjectionComboBox As ComboBox
    Friend WithEvents ProjectionLabel As Label
    Friend WithEvents ExtentLabel As Label
    Friend WithEvents MinXUpDown As NumericUpDown
    Friend WithEvents MinYUpDown As NumericUpDown
End Class
