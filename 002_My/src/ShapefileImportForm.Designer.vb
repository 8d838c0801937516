<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ShapefileImportForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents SecondButton As Button
    Friend WithEvents FirstButton As Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents ListMenu As ContextMenuStrip
    Friend WithEvents OpenItem As ToolStripMenuItem
    Friend WithEvents SaveItem As ToolStripMenuItem
    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents OverwriteCheck As CheckBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents PathBox As TextBox
    Friend WithEvents StatusLabel As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents LayerCombo As ComboBox
    Friend WithEvents SubtitleLabel As Label
End Class
