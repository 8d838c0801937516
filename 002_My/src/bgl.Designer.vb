<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bgl
    Inherits System.Windows.Forms.Form

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents SelectionComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelectionCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents MainTabPage As System.Windows.Forms.TabPage
    Friend WithEvents TofGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TofDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents TofChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents RodiGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents RodiDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents RodiChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents SamGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents SamDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents SamChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents VanGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents VanDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents VanChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents BagnGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents BagnDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents BagnChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents EinGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents EinTabControl As System.Windows.Forms.TabControl
    Friend WithEvents EinMainTabPage As System.Windows.Forms.TabPage
    Friend WithEvents EinMainDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents EinMainChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents EinTabPage As System.Windows.Forms.TabPage
    Friend WithEvents EinDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents EinChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents SemepTabPage As System.Windows.Forms.TabPage
    Friend WithEvents EinSemepDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents EinSemepChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents WuTabPage As System.Windows.Forms.TabPage
    Friend WithEvents WuGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents WuDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents WuChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents BijkerGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents BijkerDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents BijkerChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents ChangGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ChangDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents ChangChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents BrooksGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents BrooksDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents BrooksChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents LaneGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LaneDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents LaneChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents WiufGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents WiufDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents WiufChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents HabibiTabPage As System.Windows.Forms.TabPage
    Friend WithEvents HabibiGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents HabibiDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents HabibiChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProgressDetailLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LoadDataWorker As System.ComponentModel.BackgroundWorker
End Class
