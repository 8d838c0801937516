<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShapeSearchForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBoxDistance As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxUseShapes As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonBrowse As System.Windows.Forms.Button
    Friend WithEvents TextBoxFilePath As System.Windows.Forms.TextBox
    Friend WithEvents LabelFilePath As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonRun As System.Windows.Forms.Button
    Friend WithEvents SearchWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressIndicator As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLayer As System.Windows.Forms.ComboBox
    Friend WithEvents LabelLayer As System.Windows.Forms.Label
    Friend WithEvents NumericDistance As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBoxSearch As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxField As System.Windows.Forms.ComboBox
    Friend WithEvents LabelField As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTarget As System.Windows.Forms.ComboBox
    Friend WithEvents LabelTarget As System.Windows.Forms.Label
    Friend WithEvents ComboBoxShapefile As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButtonByLocation As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonByCount As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxCoordSystem As System.Windows.Forms.ComboBox
    Friend WithEvents LabelCoordSystem As System.Windows.Forms.Label
    Friend WithEvents TextBoxOutputPath As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxOverwrite As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxOutput As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonMaximum As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTipHelp As System.Windows.Forms.ToolTip
    Friend WithEvents RadioButtonNearest As System.Windows.Forms.RadioButton
    Friend WithEvents NumericCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelCount As System.Windows.Forms.Label
    Friend WithEvents PanelMain As System.Windows.Forms.Panel
End Class
