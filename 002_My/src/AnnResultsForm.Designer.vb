<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class AnnResultsForm
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents TitleLabel As Label
    Friend WithEvents FirstLabel As Label
    Friend WithEvents SevenButton As Button
    Friend WithEvents SettingsGroup As GroupBox
    Friend WithEvents OutputGroup As GroupBox
    Friend WithEvents SecondaryButton As Button
    Friend WithEvents PrimaryButton As Button
    Friend WithEvents DetailsGrid As DataGridView
    Friend WithEvents ThirdLabel As Label
    Friend WithEvents DescriptionBox As RichTextBox
    Friend WithEvents ItemsListBox As ListBox
    Friend WithEvents ResultChart As DataVisualization.Charting.Chart
    Friend WithEvents ChartPanel As Panel
    Friend WithEvents FirstTotalLabel As Label
    Friend WithEvents OutputLabel As Label
    Friend WithEvents PointLabel As Label
    Friend WithEvents SecondTotalLabel As Label
    Friend WithEvents ValueLabel As Label
    Friend WithEvents ErrorLabel As Label
    Friend WithEvents LogoPicture As PictureBox
    Friend WithEvents ThirdTotalLabel As Label
    Friend WithEvents MetricLabel As Label
    Friend WithEvents RSquaredLabel As Label
    Friend WithEvents InputGroup As GroupBox
    Friend WithEvents IconPicture As PictureBox
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypeColumn As DataGridViewTextBoxColumn
    Friend WithEvents UnitColumn As DataGridViewTextBoxColumn
    Friend WithEvents ParametersColumn As DataGridViewTextBoxColumn
    Friend WithEvents AnnTypeOutput As TextBox
End Class
