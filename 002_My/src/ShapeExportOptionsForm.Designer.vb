<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ShapeExportOptionsForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents SourceGroup As GroupBox
    Friend WithEvents ModeCombo As ComboBox
    Friend WithEvents ApplyButton As Button
    Friend Shadows WithEvents CancelButton As Button
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents FormatGroup As GroupBox
    Friend WithEvents OverwriteCheck As CheckBox
    Friend WithEvents BrowseButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents PathCaption As Label
    Friend WithEvents ProgressMeter As ProgressBar
    Friend WithEvents FullExtentRadio As RadioButton
    Friend WithEvents SelectionRadio As RadioButton
    Friend WithEvents PaddingGroup As GroupBox
    Friend WithEvents KeepAttributesCheck As CheckBox
    Friend WithEvents UnitsCaption As Label
    Friend WithEvents FormatCaption As Label
    Friend WithEvents FormatCombo As ComboBox
    Friend WithEvents ReprojectCheck As CheckBox
    Friend WithEvents ProjectionGroup As GroupBox
    Friend WithEvents PreviewPanel As Panel
    Friend WithEvents DatumCaption As Label
    Friend WithEvents ToleranceUpDown As NumericUpDown
    Friend WithEvents ZoneCaption As Label
    Friend WithEvents ZoneCombo As ComboBox
    Friend WithEvents LimitCaption As Label
    Friend WithEvents ClipCheck As CheckBox
    Friend WithEvents BufferUpDown As NumericUpDown
    Friend WithEvents BufferCaption As Label
End Class
