<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DownloadForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents WhatLabel As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents LayerAreaRadio As RadioButton
    Friend WithEvents PolygonRadio As RadioButton
    Friend WithEvents ViewRadio As RadioButton
    Friend WithEvents SourceCombo As ComboBox
    Friend WithEvents TargetCombo As ComboBox
    Friend WithEvents SourceLabel As Label
    Friend WithEvents CrsLabel As Label
    Friend WithEvents CrsCombo As ComboBox
    Friend WithEvents CrsButton As Button
    Friend WithEvents CellLabel As Label
    Friend WithEvents CellTextBox As TextBox
    Friend WithEvents NativeLabel As Label
    Friend WithEvents LodLabel As Label
    Friend WithEvents LodUpDown As NumericUpDown
    Friend WithEvents FormatLabel As Label
    Friend WithEvents FormatCombo As ComboBox
    Friend WithEvents EstimateTitleLabel As Label
    Friend WithEvents EstimateLabel As Label
    Friend WithEvents OutputLabel As Label
    Friend WithEvents OutputTextBox As TextBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents AddToMapCheck As CheckBox
    Friend WithEvents ProgressBar As ProgressBar
    Friend WithEvents StatusLabel As Label
    Friend WithEvents DownloadButton As Button
    Friend WithEvents CloseButton As Button
End Class
