<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShapeProcessForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents HeaderLabel As Label
    Friend WithEvents SourceGroup As GroupBox
    Friend WithEvents FormatCombo As ComboBox
    Friend WithEvents StartButton As Button
    Friend WithEvents CloseButton As Button
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents ProgressCaption As Label
    Friend WithEvents BrowseButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents IncludeCheck As CheckBox
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ModeCombo As ComboBox
    Friend WithEvents StatusLabel As Label

    Friend WithEvents ProgressMeter As ProgressBar
    Friend WithEvents PageCombo As ComboBox
    Friend WithEvents TitleLabel As Label
    Friend WithEvents LayerCombo As ComboBox
    Friend WithEvents CountLabel As Label
    Friend WithEvents ScaleCombo As ComboBox
    Friend WithEvents ScaleLabel As Label
    Friend WithEvents FlagCheck As CheckBox
End Class
