<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ColorSchemeForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents ScaleComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MinLabel As System.Windows.Forms.Label
    Friend WithEvents MaxLabel As System.Windows.Forms.Label
    Friend WithEvents MinValueBox As System.Windows.Forms.TextBox
    Friend WithEvents MaxValueBox As System.Windows.Forms.TextBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents ShowLegendCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowGridCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ColorSchemeLabel As System.Windows.Forms.Label
    Friend WithEvents PaletteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ModeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OpacityUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents UseTransparencyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BreakComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ColorButton As System.Windows.Forms.Button
    Friend WithEvents BrightnessTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents AddColorButton As System.Windows.Forms.Button
    Friend WithEvents RemoveColorButton As System.Windows.Forms.Button
    Friend WithEvents SchemeContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CreateSchemeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSchemeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteSchemeMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ColorPicker As System.Windows.Forms.ColorDialog
    Friend WithEvents EnabledColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ViewContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents WaterMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VelocityMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SedimentsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerrainMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RainbowMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GrayscaleMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsTabs As System.Windows.Forms.TabControl
    Friend WithEvents ColorsTab As System.Windows.Forms.TabPage
    Friend WithEvents LightingTab As System.Windows.Forms.TabPage
    Friend WithEvents AltitudeLabel As System.Windows.Forms.Label
    Friend WithEvents LightTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents LightCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents AltitudeUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents AzimuthUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ZFactorUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ZFactorLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents BuildButton As System.Windows.Forms.Button
    Friend WithEvents RenderWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RangeGroupBox As Windows.Forms.GroupBox
    Friend WithEvents StatusLabel As Windows.Forms.Label
    Friend WithEvents HintLabel As Windows.Forms.Label
    Friend WithEvents LoadButton As Windows.Forms.Button
    Friend WithEvents ImportMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMenuItem As Windows.Forms.ToolStripMenuItem
    Friend WithEvents PresetsButton As Windows.Forms.Button
    Friend WithEvents LegendGroupBox As Windows.Forms.GroupBox
    Friend WithEvents LegendPictureBox As PictureBox
End Class
