<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConfigurationForm2
    Inherits System.Windows.Forms.Form

    'Erforderlich für den Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents FirstGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents ComboBoxThree As System.Windows.Forms.ComboBox
    Friend WithEvents TwentiethLabel As System.Windows.Forms.Label
    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents SecondGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GridView As System.Windows.Forms.DataGridView
    Friend WithEvents FirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OptionCheckBox As CheckBox
    Friend WithEvents ToolTip As ToolTip
End Class
