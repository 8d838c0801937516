<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GridConversionForm
#Region "Windows Form Designer generated code "
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OutputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents CompressCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseOutputButton As System.Windows.Forms.Button
    Friend WithEvents OutputNameBox As System.Windows.Forms.TextBox
    Friend WithEvents OutputNameLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ConvertButton As System.Windows.Forms.Button
    Friend WithEvents SourceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ConvertWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ConvertProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents SourceLayerCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SourceLayerLabel As System.Windows.Forms.Label
    Friend WithEvents DataTypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents NoDataBox As System.Windows.Forms.TextBox
    Friend WithEvents NoDataLabel As System.Windows.Forms.Label
    Friend WithEvents BandCombo As System.Windows.Forms.ComboBox
    Friend WithEvents BandLabel As System.Windows.Forms.Label
    Friend WithEvents CellSizeBox As System.Windows.Forms.TextBox
    Friend WithEvents CellSizeLabel As System.Windows.Forms.Label
    Friend WithEvents ResampleCheck As System.Windows.Forms.CheckBox
#End Region
End Class
