<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class SimulationForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ScenarioCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ScenarioLabel As System.Windows.Forms.Label
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents ParameterCombo As System.Windows.Forms.ComboBox
    Friend WithEvents UnitCombo As System.Windows.Forms.ComboBox
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents ParametersPage As System.Windows.Forms.TabPage
    Friend WithEvents InputPage As System.Windows.Forms.TabPage
    Friend WithEvents OutputPage As System.Windows.Forms.TabPage
    Friend WithEvents ResultsPage As System.Windows.Forms.TabPage
    Friend WithEvents ParameterGrid As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveRowButton As System.Windows.Forms.Button
    Friend WithEvents AddRowButton As System.Windows.Forms.Button
    Friend WithEvents NameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ActionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents NoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ResultNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultUnitColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ResultActionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ResultNoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents SimulationWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OutputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OutputLabel As System.Windows.Forms.Label
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents StepLabel As System.Windows.Forms.Label
    Friend WithEvents RateLabel As System.Windows.Forms.Label
    Friend WithEvents RateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeStepTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeStepLabel As System.Windows.Forms.Label
    Friend WithEvents DurationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DurationLabel As System.Windows.Forms.Label
    Friend WithEvents IterationsBox As System.Windows.Forms.NumericUpDown
    Friend WithEvents IterationsLabel As System.Windows.Forms.Label
    Friend WithEvents FolderDialog As Ookii.Dialogs.WinForms.VistaFolderBrowserDialog
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents SimulationProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents ContextMenu As ContextMenuStrip
    Friend WithEvents NewSimulationItem As ToolStripMenuItem
End Class
