<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SedimentTransportForm4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label7 As Label
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents Prgrsbar As ToolStripProgressBar
    Friend WithEvents Prgrslable As ToolStripStatusLabel
    Friend WithEvents BtBack As Button
    Friend WithEvents BtNext As Button
    Friend WithEvents Start As Button
    Friend WithEvents CalAllWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents GrSam As GroupBox
    Friend WithEvents ChartSam As DataVisualization.Charting.Chart
    Friend WithEvents GrVan As GroupBox
    Friend WithEvents GrTof As GroupBox
    Friend WithEvents GrBagn As GroupBox
    Friend WithEvents ChartBagn As DataVisualization.Charting.Chart
    Friend WithEvents GrEin As GroupBox
    Friend WithEvents GrMeyer As GroupBox
    Friend WithEvents TabControl2 As TabControl
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents ChartManing As DataVisualization.Charting.Chart
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents ChartChezy As DataVisualization.Charting.Chart
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents GrYalin As GroupBox
    Friend WithEvents ChartYalin As DataVisualization.Charting.Chart
    Friend WithEvents GrFredsoe As GroupBox
    Friend WithEvents ChartFredsoe As DataVisualization.Charting.Chart
    Friend WithEvents GrSch As GroupBox
    Friend WithEvents ChartSch As DataVisualization.Charting.Chart
    Friend WithEvents GrShields As GroupBox
    Friend WithEvents ChartShields As DataVisualization.Charting.Chart
    Friend WithEvents GrBoys As GroupBox
    Friend WithEvents ChartBoys As DataVisualization.Charting.Chart
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Cal_mode As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents Button3 As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents GrAshida As GroupBox
    Friend WithEvents ChartAshida As DataVisualization.Charting.Chart
    Friend WithEvents TabControl3 As TabControl
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents ChartEinMain As DataVisualization.Charting.Chart
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents ChartEin As DataVisualization.Charting.Chart
    Friend WithEvents TabControl4 As TabControl
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents ChartVanVelocity As DataVisualization.Charting.Chart
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents ChartVanMobility As DataVisualization.Charting.Chart
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents Prgrslable2 As ToolStripStatusLabel
    Friend WithEvents TabPage9 As TabPage
    Friend WithEvents GrMisri As GroupBox
    Friend WithEvents ChartMisri As DataVisualization.Charting.Chart
    Friend WithEvents GrNeil As GroupBox
    Friend WithEvents ChartNeil As DataVisualization.Charting.Chart
    Friend WithEvents GrSub As GroupBox
    Friend WithEvents TabControl5 As TabControl
    Friend WithEvents TabPage10 As TabPage
    Friend WithEvents ChartSubNeil As DataVisualization.Charting.Chart
    Friend WithEvents TabPage11 As TabPage
    Friend WithEvents ChartSubVan As DataVisualization.Charting.Chart
    Friend WithEvents GrParker As GroupBox
    Friend WithEvents ChartParker As DataVisualization.Charting.Chart
    Friend WithEvents GrKisi As GroupBox
    Friend WithEvents ChartKisi As DataVisualization.Charting.Chart
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents OptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MethodSelectionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ChartSettingsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SamDe As Label
    Friend WithEvents VanShearDe As Label
    Friend WithEvents VanMobDe As Label
    Friend WithEvents TofDe As Label
    Friend WithEvents BagnDe As Label
    Friend WithEvents EinMainDe As Label
    Friend WithEvents EinDe As Label
    Friend WithEvents ManingDe As Label
    Friend WithEvents ChezyDe As Label
    Friend WithEvents AshidaDe As Label
    Friend WithEvents YalinDe As Label
    Friend WithEvents FredsoeDe As Label
    Friend WithEvents SchDe As Label
    Friend WithEvents ShieldsDe As Label
    Friend WithEvents BoysDe As Label
    Friend WithEvents MisriDe As Label
    Friend WithEvents NeilDe As Label
    Friend WithEvents SubNeilDe As Label
    Friend WithEvents ParkerDe As Label
    Friend WithEvents KisiDe As Label
    Friend WithEvents SubVanDe As Label
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NextToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BackToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents HelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ViewHelpToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents AboutSedimentTransportEstimatorToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GrWong As GroupBox

    Friend WithEvents WongDe As Label

    Friend WithEvents ChartWong As DataVisualization.Charting.Chart

    Friend WithEvents TabPage12 As TabPage

    Friend WithEvents GrBath As GroupBox

    Friend WithEvents BathDe As Label

    Friend WithEvents ChartBath As DataVisualization.Charting.Chart

    Friend WithEvents GrRott As GroupBox

    Friend WithEvents RottDe As Label

    Friend WithEvents ChartRott As DataVisualization.Charting.Chart

    Friend WithEvents GrYang As GroupBox

    Friend WithEvents YangDe As Label

    Friend WithEvents ChartYang As DataVisualization.Charting.Chart

    Friend WithEvents GrAck As GroupBox

    Friend WithEvents AckDe As Label

    Friend WithEvents ChartAck As DataVisualization.Charting.Chart

    Friend WithEvents GrHansen As GroupBox

    Friend WithEvents HansenDe As Label

    Friend WithEvents ChartHansen As DataVisualization.Charting.Chart

    Friend WithEvents Label1 As Label
    Friend WithEvents River As ComboBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Reload As Button
    Friend WithEvents LoadDataWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ChartTof As DataVisualization.Charting.Chart
    Friend WithEvents TabPage13 As TabPage
    Friend WithEvents EinSemepDe As Label
    Friend WithEvents ChartEinSemep As DataVisualization.Charting.Chart
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents GenerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GrChang As GroupBox
    Friend WithEvents ChangDe As Label
    Friend WithEvents ChartChang As DataVisualization.Charting.Chart
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents GrHabibi As GroupBox
    Friend WithEvents HabibiDe As Label
    Friend WithEvents ChartHabibi As DataVisualization.Charting.Chart
    Friend WithEvents GrCrowe As GroupBox
    Friend WithEvents CroweDe As Label
    Friend WithEvents ChartCrowe As DataVisualization.Charting.Chart
    Friend WithEvents GrWilcock As GroupBox
    Friend WithEvents WilcockDe As Label
    Friend WithEvents ChartWilcock As DataVisualization.Charting.Chart
    Friend WithEvents GrKling As GroupBox
    Friend WithEvents KlingDe As Label
    Friend WithEvents ChartKling As DataVisualization.Charting.Chart
    Friend WithEvents GrPark As GroupBox
    Friend WithEvents ParkDe As Label
    Friend WithEvents ChartPark As DataVisualization.Charting.Chart

    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem

    Friend WithEvents ExportDataWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CalculateBedloadUsingCreatedEquationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GrArman As GroupBox
    Friend WithEvents ArmanDe As Label
    Friend WithEvents ChartArman As DataVisualization.Charting.Chart
    Friend WithEvents TabPage15 As TabPage
    Friend WithEvents GrWilson As GroupBox
    Friend WithEvents WilsonDe As Label
    Friend WithEvents ChartWilson As DataVisualization.Charting.Chart
    Friend WithEvents GrChien As GroupBox
    Friend WithEvents ChienDe As Label
    Friend WithEvents ChartChien As DataVisualization.Charting.Chart
    Friend WithEvents GrFrijlink As GroupBox
    Friend WithEvents FrijlinkDe As Label
    Friend WithEvents ChartFrijlink As DataVisualization.Charting.Chart
    Friend WithEvents GrGraf As GroupBox
    Friend WithEvents GrafDe As Label
    Friend WithEvents ChartGraf As DataVisualization.Charting.Chart
    Friend WithEvents GrSmart As GroupBox
    Friend WithEvents SmartDe As Label
    Friend WithEvents ChartSmart As DataVisualization.Charting.Chart
    Friend WithEvents GrJaggi As GroupBox
    Friend WithEvents JaggiDe As Label
    Friend WithEvents ChartJaggi As DataVisualization.Charting.Chart
    Friend WithEvents TabPage16 As TabPage
    Friend WithEvents GrKalinske As GroupBox
    Friend WithEvents KalinskeDe As Label
    Friend WithEvents ChartKalinske As DataVisualization.Charting.Chart
    Friend WithEvents GrLaj As GroupBox
    Friend WithEvents LajDe As Label
    Friend WithEvents ChartLaj As DataVisualization.Charting.Chart
    Friend WithEvents GrDamgard As GroupBox
    Friend WithEvents DamgardDe As Label
    Friend WithEvents ChartDamgard As DataVisualization.Charting.Chart
    Friend WithEvents GrNino As GroupBox
    Friend WithEvents NinoDe As Label
    Friend WithEvents ChartNino As DataVisualization.Charting.Chart
    Friend WithEvents GrMadsen As GroupBox
    Friend WithEvents MadsenDe As Label
    Friend WithEvents ChartMadsen As DataVisualization.Charting.Chart
    Friend WithEvents GrVanbeek As GroupBox
    Friend WithEvents VanbeekDe As Label
    Friend WithEvents ChartVanbeek As DataVisualization.Charting.Chart
    Friend WithEvents TabPage17 As TabPage
    Friend WithEvents GrDou As GroupBox
    Friend WithEvents DouDe As Label
    Friend WithEvents ChartDou As DataVisualization.Charting.Chart
    Friend WithEvents GrBar As GroupBox
    Friend WithEvents BarDe As Label
    Friend WithEvents ChartBar As DataVisualization.Charting.Chart
    Friend WithEvents GrDonat As GroupBox
    Friend WithEvents DonatDe As Label
    Friend WithEvents ChartDonat As DataVisualization.Charting.Chart
    Friend WithEvents GrHanes As GroupBox
    Friend WithEvents HanesDe As Label
    Friend WithEvents ChartHanes As DataVisualization.Charting.Chart
    Friend WithEvents GrCheng As GroupBox
    Friend WithEvents ChengDe As Label
    Friend WithEvents ChartCheng As DataVisualization.Charting.Chart
    Friend WithEvents GrPaintal As GroupBox
    Friend WithEvents PaintalDe As Label
    Friend WithEvents ChartPaintal As DataVisualization.Charting.Chart
    Friend WithEvents TabPage18 As TabPage
    Friend WithEvents GrPatel As GroupBox
    Friend WithEvents PatelDe As Label
    Friend WithEvents ChartPatel As DataVisualization.Charting.Chart
    Friend WithEvents GrWu As GroupBox
    Friend WithEvents WuDe As Label
    Friend WithEvents ChartWu As DataVisualization.Charting.Chart
    Friend WithEvents CalibrateMethodsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TrainedAnnsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ModifiedEquationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TabPage19 As TabPage
    Friend WithEvents UsbrDe As Label
    Friend WithEvents ChartUsbr As DataVisualization.Charting.Chart
    Friend WithEvents OneDeminsionalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TwoDimensionalModelsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents PreferencesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents MenuItemUseSubseries As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents FindBestCombinationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TwoDimensionalGsnnToolStripMenuItem As ToolStripMenuItem
End Class
