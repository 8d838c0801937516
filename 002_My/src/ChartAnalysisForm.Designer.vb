<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartAnalysisForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OptionsGroupBox As GroupBox
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents PrimaryChart As DataVisualization.Charting.Chart
    Friend WithEvents SecondaryChart As DataVisualization.Charting.Chart
    Friend WithEvents FirstRadio As RadioButton
    Friend WithEvents SecondRadio As RadioButton
    Friend WithEvents ThirdRadio As RadioButton
    Friend WithEvents SeriesComboBox As ComboBox
    Friend WithEvents FirstTextBox As TextBox
    Friend WithEvents FirstLabel As Label
    Friend WithEvents SkmChart As DataVisualization.Charting.Chart
    Friend WithEvents ThirdChart As DataVisualization.Charting.Chart
    Friend WithEvents SecondComboBox As ComboBox
    Friend WithEvents SecondLabel As Label
    Friend WithEvents SecondTextBox As TextBox
    Friend WithEvents ThirdTextBox As TextBox
    Friend WithEvents FourthTextBox As TextBox
    Friend WithEvents FourthRadio As RadioButton
    Friend WithEvents MainChart As DataVisualization.Charting.Chart
    Friend WithEvents FirstColumn As DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As DataGridViewTextBoxColumn
    Friend WithEvents FourthColumn As DataGridViewTextBoxColumn
    Friend WithEvents FifthColumn As DataGridViewTextBoxColumn
    Friend WithEvents SixthColumn As DataGridViewTextBoxColumn
    Friend WithEvents SeventhColumn As DataGridViewTextBoxColumn
End Class
