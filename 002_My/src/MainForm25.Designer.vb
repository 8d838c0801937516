<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm25
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBoxPaths As System.Windows.Forms.GroupBox
    Friend WithEvents LabelPath As System.Windows.Forms.Label
    Friend WithEvents TextBoxPath As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBrowse As System.Windows.Forms.Button
    Friend WithEvents LabelOutput As System.Windows.Forms.Label
    Friend WithEvents LabelUnits As System.Windows.Forms.Label
    Friend WithEvents TextBoxOutput As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxOptions As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonFirst As System.Windows.Forms.RadioButton
    Friend WithEvents LabelField As System.Windows.Forms.Label
    Friend WithEvents LabelLimit As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLimit As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxEnable As System.Windows.Forms.CheckBox
    Friend WithEvents LabelThreshold As System.Windows.Forms.Label
    Friend WithEvents ComboBoxThreshold As System.Windows.Forms.ComboBox
    Friend WithEvents LabelScale As System.Windows.Forms.Label
    Friend WithEvents TextBoxScale As System.Windows.Forms.TextBox
    Friend WithEvents LabelDepth As System.Windows.Forms.Label
    Friend WithEvents TextBoxDepth As System.Windows.Forms.TextBox
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents RadioButtonSecond As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxMode As System.Windows.Forms.ComboBox
    Friend WithEvents ProgressBarRun As System.Windows.Forms.ProgressBar
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents ButtonRun As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents WorkerRun As System.ComponentModel.BackgroundWorker
End Class
