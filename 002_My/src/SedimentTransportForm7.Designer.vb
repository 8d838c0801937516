<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SedimentTransportForm7
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BtBack As System.Windows.Forms.Button
    Friend WithEvents BtNext As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents River As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Cal_mode As System.Windows.Forms.ComboBox
    Friend WithEvents Start As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GrTof As System.Windows.Forms.GroupBox
    Friend WithEvents TofDe As System.Windows.Forms.Label
    Friend WithEvents ChartTof As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrSam As System.Windows.Forms.GroupBox
    Friend WithEvents SamDe As System.Windows.Forms.Label
    Friend WithEvents ChartSam As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrVan As System.Windows.Forms.GroupBox
    Friend WithEvents VanDe As System.Windows.Forms.Label
    Friend WithEvents ChartVan As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrBagn As System.Windows.Forms.GroupBox
    Friend WithEvents BagnDe As System.Windows.Forms.Label
    Friend WithEvents ChartBagn As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrEin As System.Windows.Forms.GroupBox
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents EinMainDe As System.Windows.Forms.Label
    Friend WithEvents ChartEinMain As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents EinDe As System.Windows.Forms.Label
    Friend WithEvents ChartEin As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents EinSemepDe As System.Windows.Forms.Label
    Friend WithEvents ChartEinSemep As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GrGraf As System.Windows.Forms.GroupBox
    Friend WithEvents GrafDe As System.Windows.Forms.Label
    Friend WithEvents ChartGraf As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrBishop As System.Windows.Forms.GroupBox
    Friend WithEvents BishopDe As System.Windows.Forms.Label
    Friend WithEvents ChartBishop As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrChang As System.Windows.Forms.GroupBox
    Friend WithEvents ChangDe As System.Windows.Forms.Label
    Friend WithEvents ChartChang As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrLaursen As System.Windows.Forms.GroupBox
    Friend WithEvents LaursenDe As System.Windows.Forms.Label
    Friend WithEvents ChartLaursen As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrHansen As System.Windows.Forms.GroupBox
    Friend WithEvents HansenDe As System.Windows.Forms.Label
    Friend WithEvents ChartHansen As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrAck As System.Windows.Forms.GroupBox
    Friend WithEvents AckDe As System.Windows.Forms.Label
    Friend WithEvents ChartAck As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MethodSelectionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChartSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutSedimentTransportEstimatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadDataWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CalAllWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Reload As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents Prgrsbar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Prgrslable As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Prgrslable2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GrYang As System.Windows.Forms.GroupBox
    Friend WithEvents YangDe As System.Windows.Forms.Label
    Friend WithEvents ChartYang As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GenerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GrBrownlie As System.Windows.Forms.GroupBox
    Friend WithEvents BrownlieDe As System.Windows.Forms.Label
    Friend WithEvents ChartBrownlie As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrSimoes As System.Windows.Forms.GroupBox
    Friend WithEvents SimoesDe As System.Windows.Forms.Label
    Friend WithEvents ChartSimoes As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrSina As System.Windows.Forms.GroupBox
    Friend WithEvents SinaDe As System.Windows.Forms.Label
    Friend WithEvents ChartSina As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrLim As System.Windows.Forms.GroupBox
    Friend WithEvents LimDe As System.Windows.Forms.Label
    Friend WithEvents ChartLim As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrWu As System.Windows.Forms.GroupBox
    Friend WithEvents WuDe As System.Windows.Forms.Label
    Friend WithEvents ChartWu As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents GrKarim As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GrHabibi As System.Windows.Forms.GroupBox
    Friend WithEvents HabibiDe As System.Windows.Forms.Label
    Friend WithEvents ChartHabibi As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportDataToExcel As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreatedEquationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalibrateMethodsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrainedANNsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModifiedEquationsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents DeKarimKennedy As System.Windows.Forms.Label
    Friend WithEvents ChartKarimKennedy As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents KarimDe As System.Windows.Forms.Label
    Friend WithEvents ChartKarim As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemUseSubseries As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindBestCombinationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuItemIndependently As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CombinedIndirectMethodsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
