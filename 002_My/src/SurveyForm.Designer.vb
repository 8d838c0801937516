<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SurveyForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MonthBox As System.Windows.Forms.TextBox
    Friend WithEvents Caption41 As System.Windows.Forms.Label
    Friend WithEvents Caption36 As System.Windows.Forms.Label
    Friend WithEvents TlBox As System.Windows.Forms.TextBox
    Friend WithEvents DayBox As System.Windows.Forms.TextBox
    Friend WithEvents Caption7 As System.Windows.Forms.Label
    Friend WithEvents RiverBox As System.Windows.Forms.ComboBox
    Friend WithEvents Caption10 As System.Windows.Forms.Label
    Friend WithEvents Caption6 As System.Windows.Forms.Label
    Friend WithEvents SlBox As System.Windows.Forms.TextBox
    Friend WithEvents Caption5 As System.Windows.Forms.Label
    Friend WithEvents BlBox As System.Windows.Forms.TextBox
    Friend WithEvents Caption4 As System.Windows.Forms.Label
    Friend WithEvents Caption3 As System.Windows.Forms.Label
    Friend WithEvents Caption2 As System.Windows.Forms.Label
    Friend WithEvents Caption1 As System.Windows.Forms.Label
    Friend WithEvents QBox As System.Windows.Forms.TextBox
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents SectionBox As System.Windows.Forms.ComboBox
    Friend WithEvents Caption27 As System.Windows.Forms.Label
    Friend WithEvents Caption8 As System.Windows.Forms.Label
    Friend WithEvents Caption9 As System.Windows.Forms.Label
    Friend WithEvents Caption11 As System.Windows.Forms.Label
    Friend WithEvents YearBox As System.Windows.Forms.TextBox
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents Caption12 As System.Windows.Forms.Label
    Friend WithEvents Caption13 As System.Windows.Forms.Label
    Friend WithEvents HBox As System.Windows.Forms.TextBox
End Class
