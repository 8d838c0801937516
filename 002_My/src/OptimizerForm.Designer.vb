<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptimizerForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents SourceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SourceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents StopButton As System.Windows.Forms.Button
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SettingsLabel As System.Windows.Forms.Label
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents InputTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents FirstComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents ImportButton As System.Windows.Forms.Button
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents MethodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CrossoverComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MutationComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MutationLabel As System.Windows.Forms.Label
    Friend WithEvents PopulationLabel As System.Windows.Forms.Label
    Friend WithEvents PopulationSizeInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents GenerationsLabel As System.Windows.Forms.Label
    Friend WithEvents GenerationsInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents RateLabel As System.Windows.Forms.Label
    Friend WithEvents RateInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents SelectionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionLabel As System.Windows.Forms.Label
    Friend WithEvents EncodingComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EncodingLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents FirstColumnCombo As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumnCombo As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents RemoveColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents NoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumnCombo As System.Windows.Forms.DataGridViewComboBoxColumn
End Class
