<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DurationForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrimaryGroupBox2 As GroupBox
    Friend WithEvents PrimaryLabel2 As Label
    Friend WithEvents PrimaryComboBox2 As ComboBox
    Friend WithEvents ThirdGroupBox2 As GroupBox
    Friend WithEvents SecondButton2 As Button
    Friend WithEvents SecondTextBox As TextBox
    Friend WithEvents FourthLabel2 As Label
    Friend WithEvents ThirdButton2 As Button
    Friend WithEvents FourthButton2 As Button
    Friend WithEvents ExportProgress2 As ProgressBar
    Friend WithEvents FifthComboBox2 As ComboBox
    Friend WithEvents TwelfthLabel2 As Label
    Friend WithEvents ExportWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents FirstCheckBox2 As CheckBox
    Friend WithEvents SecondGroupBox2 As GroupBox
    Friend WithEvents FolderBrowser2 As Ookii.Dialogs.WinForms.VistaFolderBrowserDialog
    Friend WithEvents SecondComboBox2 As ComboBox
    Friend WithEvents FifthLabel2 As Label
    Friend WithEvents MainPanel2 As Panel
    Friend WithEvents MainGrid2 As DataGridView
    Friend WithEvents FirstTextColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents SecondTextColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ComboColumn2 As DataGridViewComboBoxColumn
    Friend WithEvents SixthButtonColumn2 As DataGridViewButtonColumn
    Friend WithEvents FourthButtonColumn2 As DataGridViewButtonColumn
    Friend WithEvents FifthTextColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents NinthButtonColumn2 As DataGridViewButtonColumn
    Friend WithEvents FourthGroupBox2 As GroupBox
    Friend WithEvents FourthTextBox2 As TextBox
    Friend WithEvents TwentyFirstTextBox2 As TextBox
    Friend WithEvents NinthLabel2 As Label
    Friend WithEvents FortyFifthLabel2 As Label
    Friend WithEvents FortySixthLabel2 As Label
    Friend WithEvents TwentiethTextBox2 As TextBox
    Friend WithEvents ThirdTextBox2 As TextBox
    Friend WithEvents SecondLabel2 As Label
    Friend WithEvents ThirdComboBox2 As ComboBox
    Friend WithEvents ThirdLabel2 As Label
    Friend WithEvents ThirdCheckBox2 As CheckBox
    Friend WithEvents GridContextMenu2 As ContextMenuStrip
    Friend WithEvents LoadFromFileItem2 As ToolStripMenuItem
    Friend WithEvents FirstTextBox2 As TextBox
    Friend WithEvents SixthLabel2 As Label
    Friend WithEvents SecondRadioButton2 As RadioButton
    Friend WithEvents FirstRadioButton2 As RadioButton
    Friend WithEvents AddRowItem2 As ToolStripMenuItem
    Friend WithEvents DeleteRowItem2 As ToolStripMenuItem
    Friend WithEvents FirstSeparator2 As ToolStripSeparator
    Friend WithEvents SecondGrid2 As DataGridView
    Friend WithEvents ColumnContextMenu2 As ContextMenuStrip
    Friend WithEvents FirstColumnItem2 As ToolStripMenuItem
    Friend WithEvents SecondColumnItem2 As ToolStripMenuItem
    Friend WithEvents SecondSeparator2 As ToolStripSeparator
    Friend WithEvents ThirdColumnItem2 As ToolStripMenuItem
    Friend WithEvents AddColumnItem2 As ToolStripMenuItem
    Friend WithEvents DeleteColumnItem2 As ToolStripMenuItem
    Friend WithEvents ThirdSeparator2 As ToolStripSeparator
    Friend WithEvents CopyItem2 As ToolStripMenuItem
    Friend WithEvents PasteItem2 As ToolStripMenuItem
    Friend WithEvents FourthSeparator2 As ToolStripSeparator
    Friend WithEvents ExportCsvItem2 As ToolStripMenuItem
    Friend WithEvents EditDurationItem2 As ToolStripMenuItem
    Friend WithEvents DeleteDurationItem2 As ToolStripMenuItem
End Class
