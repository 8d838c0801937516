<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShapeProcessingForm3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents OptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OptionsLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ZeroComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressIndicator As System.Windows.Forms.ProgressBar
    Friend WithEvents FourthComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SixthButton As System.Windows.Forms.Button
    Friend WithEvents FifthButton As System.Windows.Forms.Button
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents FirstComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents SecondComboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents FirstButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ThirdComboColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents FourthButtonColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SecondComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
End Class
