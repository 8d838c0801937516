<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParameterDetailForm
    Inherits System.Windows.Forms.Form

    'Erforderlich vom Windows Form-Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SettingsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrimaryButton As System.Windows.Forms.Button
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents LoadWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.RichTextBox
    Friend WithEvents EquipmentTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CategoryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ParametersLabel As System.Windows.Forms.Label
    Friend WithEvents HistoryGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ParameterGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MinimumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MaximumColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RangeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LimitColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents StatusComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TypeLabel As System.Windows.Forms.Label

End Class
