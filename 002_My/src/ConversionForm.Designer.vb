<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ConversionForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SourceGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FormatComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FormatLabel As System.Windows.Forms.Label
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents ConversionWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents QualityComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents QualityLabel As System.Windows.Forms.Label
    Friend WithEvents OutputGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OverwriteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OutputBrowseButton As System.Windows.Forms.Button
    Friend WithEvents OutputPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OutputPathLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents ScanWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OptionsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PresetComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PresetLabel As System.Windows.Forms.Label
    Friend WithEvents WidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthLabel As System.Windows.Forms.Label
    Friend WithEvents HeightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HeightLabel As System.Windows.Forms.Label
    Friend WithEvents AdvancedGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents BitrateLabel As System.Windows.Forms.Label
    Friend WithEvents FrameRateLabel As System.Windows.Forms.Label
    Friend WithEvents FrameRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StripMetadataCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents BitrateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeinterlaceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PreviewCheckBox As System.Windows.Forms.CheckBox
End Class
