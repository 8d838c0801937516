<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorAnalysisForm2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ResultChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ErrorHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents SourceComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents InputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents PeriodLabel As System.Windows.Forms.Label
    Friend WithEvents SlopeValueLabel As System.Windows.Forms.Label
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ScanButton As System.Windows.Forms.Button
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents RangeLabel As System.Windows.Forms.Label
    Friend WithEvents ModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FilterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ThresholdLabel As System.Windows.Forms.Label
    Friend WithEvents ScaleComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SkmGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MethodGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    Friend WithEvents ChannelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents ModelLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents MethodLabel As System.Windows.Forms.Label
    Friend WithEvents LevelLabel As System.Windows.Forms.Label
    Friend WithEvents LevelComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SecondChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents PreviewPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GridCopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridPasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcelExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ChartContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ChartSaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChartPrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResultColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChartPanel As System.Windows.Forms.Panel
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents TotalErrorLabel As System.Windows.Forms.Label
    Friend WithEvents MaxLabel As System.Windows.Forms.Label
    Friend WithEvents MaxErrorLabel As System.Windows.Forms.Label
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents AccuracyReportMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
