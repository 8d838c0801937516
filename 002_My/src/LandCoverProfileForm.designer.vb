<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LandCoverProfileForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGroupBox As GroupBox
    Friend WithEvents ProfileGrid As DataGridView
    Friend WithEvents PrjFileLabel As Label
    Friend WithEvents PrjFileTextBox As TextBox
    Friend WithEvents OpenPrjButton As Button
    Friend WithEvents OptionsPanel As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents Button6 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button9 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents DataGrid3 As DataGridView
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents OptionsGroupBox As GroupBox
    Friend WithEvents Button2 As Button
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Button11 As Button
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents ContextMenu As ContextMenuStrip
    Friend WithEvents PresetMenuItem As ToolStripMenuItem
    Friend WithEvents EsaLandCoverMenuItem As ToolStripMenuItem
    Friend WithEvents Button7 As Button
    Friend WithEvents FillDataProfilesMenuItem As ToolStripMenuItem
    Friend WithEvents ClearMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents CopyMenuItem As ToolStripMenuItem
    Friend WithEvents PasteMenuItem As ToolStripMenuItem
    Friend WithEvents SetValuesMenuItem As ToolStripMenuItem
    Friend WithEvents AutoFillDataProfilesMenuItem As ToolStripMenuItem
    Friend WithEvents ProfileNameColumn As DataGridViewTextBoxColumn
    Friend WithEvents ProfileDescColumn As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column4 As DataGridViewComboBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column3 As DataGridViewComboBoxColumn
    Friend WithEvents Column6 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewComboBoxColumn
    Friend WithEvents EsaLandCoverMenuItem1 As ToolStripMenuItem
    Friend WithEvents EsaLandCoverHydrologicSoilGroupMenuItem As ToolStripMenuItem
End Class
