<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CalibrationForm4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CalibrationGroup As GroupBox
    Friend WithEvents RunSelector As ComboBox
    Friend WithEvents UnitLabel As Label
    Friend WithEvents InputLabel As Label
    Friend WithEvents Cal_mode As ComboBox
    Friend WithEvents ResultsGrid As DataGridView
    Friend WithEvents DepthColumn As DataGridViewTextBoxColumn
    Friend WithEvents ParametersColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValueColumn As DataGridViewTextBoxColumn
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents RunButton As Button
    Friend WithEvents SampleGrid As DataGridView
    Friend WithEvents IdColumn As DataGridViewTextBoxColumn
    Friend WithEvents NameColumn As DataGridViewTextBoxColumn
    Friend WithEvents RateColumn As DataGridViewTextBoxColumn
    Friend WithEvents TimeColumn As DataGridViewTextBoxColumn
    Friend WithEvents MassColumn As DataGridViewTextBoxColumn
    Friend WithEvents RfColumn As DataGridViewTextBoxColumn
    Friend WithEvents RdmColumn As DataGridViewTextBoxColumn
    Friend WithEvents TemperatureColumn As DataGridViewTextBoxColumn
    Friend WithEvents RaColumn As DataGridViewTextBoxColumn
    Friend WithEvents RwpColumn As DataGridViewTextBoxColumn
    Friend WithEvents SizeColumn As DataGridViewTextBoxColumn
    Friend WithEvents WeightColumn As DataGridViewTextBoxColumn
    Friend WithEvents RrsColumn As DataGridViewTextBoxColumn
    Friend WithEvents RdColumn As DataGridViewTextBoxColumn
    Friend WithEvents PorosityColumn As DataGridViewTextBoxColumn
    Friend WithEvents SummaryGrid As DataGridView
    Friend WithEvents RatioColumn As DataGridViewTextBoxColumn
    Friend WithEvents ErrorColumn As DataGridViewTextBoxColumn
    Friend WithEvents WeightedColumn As DataGridViewTextBoxColumn
    Friend WithEvents SumColumn As DataGridViewTextBoxColumn
    Friend WithEvents MinColumn As DataGridViewTextBoxColumn
    Friend WithEvents MaxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MeanColumn As DataGridViewTextBoxColumn
    Friend WithEvents StdColumn As DataGridViewTextBoxColumn
    Friend WithEvents ParametersGroup As GroupBox
    Friend WithEvents DepthLabel As Label
    Friend WithEvents TotalLabel As Label
    Friend WithEvents ScaleLabel As Label
    Friend WithEvents OutputLabel As Label
    Friend WithEvents ExportButton As Button
    Friend WithEvents LogoBox As PictureBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents FormatCombo As ComboBox
    Friend WithEvents AnnTypeBox As TextBox
    Friend WithEvents ActivateBox As TextBox
    Friend WithEvents GroupTextBox As TextBox
    Friend WithEvents MethodBox As TextBox
    Friend WithEvents OuterAlphaBox As TextBox
    Friend WithEvents OuterFcnBox As TextBox
    Friend WithEvents HorizontalAlphaBox As TextBox
    Friend WithEvents HorizontalFcnBox As TextBox
    Friend WithEvents SedimentsGroup As GroupBox
    Friend WithEvents PartCombo As ComboBox
    Friend WithEvents PartLabel As Label
    Friend WithEvents DiameterCombo As ComboBox
    Friend WithEvents DiameterLabel As Label
    Friend WithEvents WorkerThread As System.ComponentModel.BackgroundWorker
End Class
