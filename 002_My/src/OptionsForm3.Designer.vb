<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsForm3
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents MethodGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents UseLinearCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents UseSplineCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ShowPreviewCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
    Friend WithEvents IntervalGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FixedIntervalRadio As System.Windows.Forms.RadioButton
    Friend WithEvents AutoIntervalRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RoundValuesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents HintToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents AverageModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents NearestModeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents LinearModeRadio As System.Windows.Forms.RadioButton
End Class
