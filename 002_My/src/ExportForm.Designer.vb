<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents WhatLabel As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents FormatCombo As ComboBox
    Friend WithEvents OutputLabel As Label
    Friend WithEvents OutputTextBox As TextBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents AddToMapCheck As CheckBox
    Friend WithEvents NoteLabel As Label
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents StatusLabel As Label
    Friend WithEvents ExportButton As Button
    Friend WithEvents CloseButton As Button
End Class
