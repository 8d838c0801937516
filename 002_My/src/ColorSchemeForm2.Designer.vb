<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ColorSchemeForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBoxOne As GroupBox
    Friend WithEvents LabelOne As Label
    Friend WithEvents ComboBoxOne As ComboBox
    Friend WithEvents LabelTwo As Label
    Friend WithEvents ComboBoxTwo As ComboBox
    Friend WithEvents LabelThree As Label
    Friend WithEvents ComboBoxThree As ComboBox
    Friend WithEvents CheckBoxFour As CheckBox
    Friend WithEvents RadioButtonOne As RadioButton
    Friend WithEvents RadioButtonTwo As RadioButton
    Friend WithEvents GroupBoxTwo As GroupBox
    Friend WithEvents LabelFour As Label
    Friend WithEvents TrackBarOne As TrackBar
    Friend WithEvents NumericUpDownNine As NumericUpDown
    Friend WithEvents LabelFive As Label
    Friend WithEvents NumericUpDownOne As NumericUpDown
    Friend WithEvents LabelSix As Label
    Friend WithEvents NumericUpDownTwo As NumericUpDown
    Friend WithEvents LabelSeven As Label
    Friend WithEvents NumericUpDownThree As NumericUpDown
    Friend WithEvents LabelEight As Label
    Friend WithEvents TrackBarTwo As TrackBar
    Friend WithEvents NumericUpDownTen As NumericUpDown
    Friend WithEvents LabelNine As Label
    Friend WithEvents ComboBoxFour As ComboBox
    Friend WithEvents TextBoxOne As TextBox
    Friend WithEvents ButtonOne As Button
    Friend WithEvents CheckBoxThree As CheckBox
    Friend WithEvents ComboBoxFive As ComboBox
    Friend WithEvents LabelTen As Label
    Friend WithEvents TrackBarThree As TrackBar
    Friend WithEvents NumericUpDownEleven As NumericUpDown
    Friend WithEvents CheckBoxTwo As CheckBox
    Friend WithEvents GroupBoxThree As GroupBox
    Friend WithEvents LabelEleven As Label
    Friend WithEvents TextBoxTwo As TextBox
    Friend WithEvents ButtonTwo As Button
    Friend WithEvents LabelTwelve As Label
    Friend WithEvents NumericUpDownFour As NumericUpDown
    Friend WithEvents LabelThirteen As Label
    Friend WithEvents NumericUpDownFive As NumericUpDown
    Friend WithEvents ButtonThree As Button
    Friend WithEvents GroupBoxFour As GroupBox
    Friend WithEvents LabelFourteen As Label
    Friend WithEvents NumericUpDownSix As NumericUpDown
    Friend WithEvents LabelFifteen As Label
    Friend WithEvents NumericUpDownSeven As NumericUpDown
    Friend WithEvents LabelSixteen As Label
    Friend WithEvents NumericUpDownEight As NumericUpDown
    Friend WithEvents LabelSeventeen As Label
    Friend WithEvents TextBoxThree As TextBox
    Friend WithEvents ButtonFour As Button
    Friend WithEvents CheckBoxOne As CheckBox
    Friend WithEvents LabelEighteen As Label
    Friend WithEvents ButtonFive As Button
    Friend WithEvents ButtonSix As Button
    Friend WithEvents ButtonSeven As Button
    Friend WithEvents ColorDialogOne As ColorDialog
    Friend WithEvents ContextMenuStripOne As ContextMenuStrip
    Friend WithEvents CreateNewColorSchemeMenuItem As ToolStripMenuItem
    Friend WithEvents EditSelectedColorSchemeMenuItem As ToolStripMenuItem
    Friend WithEvents DeleteSelectedColorSchemeMenuItem As ToolStripMenuItem
End Class
