<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BatchRunForm3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents CancelButton As Button
    Friend WithEvents StartButton As Button
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents BrowseButton As Button
    Friend WithEvents CloseButton As Button
    Friend WithEvents ColorPicker As ColorDialog
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RunProgress As ProgressBar
    Friend WithEvents ActionColumn As DataGridViewComboBoxColumn
    Friend WithEvents ExecuteColumn As DataGridViewButtonColumn
    Friend WithEvents ResultColumn As DataGridViewButtonColumn
    Friend WithEvents StatisticColumn As DataGridViewComboBoxColumn
    Friend WithEvents ParameterColumn As DataGridViewComboBoxColumn
    Friend WithEvents SelectColumn As DataGridViewCheckBoxColumn
    Friend WithEvents PreviewColumn As DataGridViewButtonColumn
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents NoDataColumn As DataGridViewComboBoxColumn
    Friend WithEvents IndexColumn As DataGridViewButtonColumn
End Class
