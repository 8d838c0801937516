<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TextViewerForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ReportBox As System.Windows.Forms.RichTextBox
End Class
