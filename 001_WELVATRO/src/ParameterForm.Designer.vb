<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParameterForm
    Inherits System.Windows.Forms.Form

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents TS As System.Windows.Forms.RadioButton
    Friend WithEvents RwsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PositionLabel As System.Windows.Forms.Label
    Friend WithEvents PositionCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ItemsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MaxIterationsLabel As System.Windows.Forms.Label
    Friend WithEvents MaxIterationsBox As System.Windows.Forms.TextBox
    Friend WithEvents PctLabel As System.Windows.Forms.Label
    Friend WithEvents PctBox As System.Windows.Forms.TextBox
    Friend WithEvents MuLabel As System.Windows.Forms.Label
    Friend WithEvents MuBox As System.Windows.Forms.TextBox
    Friend WithEvents PmLabel As System.Windows.Forms.Label
    Friend WithEvents PmBox As System.Windows.Forms.TextBox
    Friend WithEvents GammaLabel As System.Windows.Forms.Label
    Friend WithEvents GammaBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents TsLabel As System.Windows.Forms.Label
    Friend WithEvents TsBox As System.Windows.Forms.TextBox
    Friend WithEvents BetaLabel As System.Windows.Forms.Label
    Friend WithEvents BetaBox As System.Windows.Forms.TextBox
    Friend WithEvents PopulationGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PopulationLabel As System.Windows.Forms.Label
    Friend WithEvents PopulationBox As System.Windows.Forms.TextBox
    Friend WithEvents MsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents MstRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SirCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ValueGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents ValueBox As System.Windows.Forms.TextBox
    Friend WithEvents ConLabel As System.Windows.Forms.Label
    Friend WithEvents ConCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SharesGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SharesRLabel As System.Windows.Forms.Label
    Friend WithEvents SharesRBox As System.Windows.Forms.TextBox
    Friend WithEvents SharesQLabel As System.Windows.Forms.Label
    Friend WithEvents SharesQBox As System.Windows.Forms.TextBox
    Friend WithEvents SharesPLabel As System.Windows.Forms.Label
    Friend WithEvents SharesPBox As System.Windows.Forms.TextBox
    Friend WithEvents ReportRowLabelA As System.Windows.Forms.Label
    Friend WithEvents ReportRowLabelB As System.Windows.Forms.Label
    Friend WithEvents ReportRowLabelC As System.Windows.Forms.Label
    Friend WithEvents ReportRowLabelD As System.Windows.Forms.Label
    Friend WithEvents ReportRowLabelE As System.Windows.Forms.Label
    Friend WithEvents ReportGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SirXValueCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SirXValueLabel As System.Windows.Forms.Label
    Friend WithEvents PresetGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents PresetCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PresetLabel As System.Windows.Forms.Label
    Friend WithEvents MuGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MuInCrCheck As System.Windows.Forms.CheckBox
    Friend WithEvents RangeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents HelpTips As System.Windows.Forms.ToolTip
    Friend WithEvents BoundsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BoundsLabelA As System.Windows.Forms.Label
    Friend WithEvents BoundsLabelB As System.Windows.Forms.Label
    Friend WithEvents BoundsLabelC As System.Windows.Forms.Label
    Friend WithEvents BoundsLabelD As System.Windows.Forms.Label
    Friend WithEvents WorstBox As System.Windows.Forms.TextBox
    Friend WithEvents BestBox As System.Windows.Forms.TextBox
    Friend WithEvents BestTrack As System.Windows.Forms.TrackBar
    Friend WithEvents TrackLabel As System.Windows.Forms.Label
    Friend WithEvents IstdBox As System.Windows.Forms.TextBox
End Class
