<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ParticleSizeForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents SourceList As System.Windows.Forms.ListBox
    Friend WithEvents SelectedList As System.Windows.Forms.ListBox
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents StandardCombo As System.Windows.Forms.ComboBox
    Friend WithEvents StandardLabel As System.Windows.Forms.Label
    Friend WithEvents SieveCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SedimentLabel As System.Windows.Forms.Label
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents FirstGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents SeventhLabel As System.Windows.Forms.Label
    Friend WithEvents EighthLabel As System.Windows.Forms.Label
    Friend WithEvents SecondGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ThirdButton As System.Windows.Forms.Button
    Friend WithEvents FourthButton As System.Windows.Forms.Button
    Friend WithEvents MaxD50Label As System.Windows.Forms.Label
    Friend WithEvents MinDALabel As System.Windows.Forms.Label
    Friend WithEvents MinD50Label As System.Windows.Forms.Label
    Friend WithEvents MaxDALabel As System.Windows.Forms.Label
    Friend WithEvents MaxD90Label As System.Windows.Forms.Label
    Friend WithEvents MinD90Label As System.Windows.Forms.Label
    Friend WithEvents BedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TotalCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SuspensionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MaxD84Label As System.Windows.Forms.Label
    Friend WithEvents MinD84Label As System.Windows.Forms.Label
    Friend WithEvents SixteenLabel As System.Windows.Forms.Label
    Friend WithEvents SeventeenLabel As System.Windows.Forms.Label
    Friend WithEvents MaxD35Label As System.Windows.Forms.Label
    Friend WithEvents MinD35Label As System.Windows.Forms.Label
    Friend WithEvents TwelveLabel As System.Windows.Forms.Label
    Friend WithEvents ThirteenLabel As System.Windows.Forms.Label
    Friend WithEvents NineLabel As System.Windows.Forms.Label
    Friend WithEvents AccuracyLabel As System.Windows.Forms.Label
    Friend WithEvents AccuracyText As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents FifteenLabel As System.Windows.Forms.Label
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ProgressBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ProgressLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FourthGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FifthGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SecondRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FirstRadio As System.Windows.Forms.RadioButton
End Class
