<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SedimentTransportForm5
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BackButton As System.Windows.Forms.Button
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents InputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OutputGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ResultsList As System.Windows.Forms.ListBox
    Friend WithEvents ResultsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SectionsList As System.Windows.Forms.ListBox
    Friend WithEvents SectionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SectionsLabel As System.Windows.Forms.Label
    Friend WithEvents GrainSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents GrainSizeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SlopeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents Option4RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Option3RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DepthGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SedimentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SedimentLabel As System.Windows.Forms.Label
    Friend WithEvents ShieldsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SlopeHeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SlopeDischargeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents WidthLabel As System.Windows.Forms.Label
    Friend WithEvents Option2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Option1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MethodComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CalculateButton As System.Windows.Forms.Button
    Friend WithEvents MethodGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PhiDiameterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhiLabel As System.Windows.Forms.Label
    Friend WithEvents DensityLabel As System.Windows.Forms.Label
    Friend WithEvents ViscosityLabel As System.Windows.Forms.Label
    Friend WithEvents TotalEnergyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnergyLabel As System.Windows.Forms.Label
    Friend WithEvents ThresholdLabel As System.Windows.Forms.Label
    Friend WithEvents UnitsComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents UnitsLabel As System.Windows.Forms.Label
    Friend WithEvents MainMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewHelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents FirstCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Option5RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ImportSectionsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GisFormatMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotesLabel As Label
    Friend WithEvents DescriptionTextBox As RichTextBox
    Friend WithEvents HelpToolTip As ToolTip
    Friend WithEvents SecondCheckBox As CheckBox
    Friend WithEvents DataTableMenuItem As ToolStripMenuItem
End Class
