<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OptionsForm6
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SourceLabel As System.Windows.Forms.Label
    Friend WithEvents SourceCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TargetLabel As System.Windows.Forms.Label
    Friend WithEvents FormatLabel As System.Windows.Forms.Label
    Friend WithEvents FormatCombo As System.Windows.Forms.ComboBox
    Friend WithEvents EncodingCombo As System.Windows.Forms.ComboBox
    Friend WithEvents EncodingLabel As System.Windows.Forms.Label
    Friend WithEvents LimitCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LimitLabel As System.Windows.Forms.Label
    Friend WithEvents SortCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SortLabel As System.Windows.Forms.Label
    Friend WithEvents ScopeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents IncludeCheck As System.Windows.Forms.CheckBox
End Class
