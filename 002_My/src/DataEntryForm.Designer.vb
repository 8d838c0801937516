<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataEntryForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGrid As System.Windows.Forms.DataGridView
    Friend WithEvents RunButton As System.Windows.Forms.Button
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PasteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddRowsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteRowsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FirstColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SecondColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ThirdColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectionGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OptionFive As System.Windows.Forms.CheckBox
    Friend WithEvents OptionThree As System.Windows.Forms.CheckBox
    Friend WithEvents OptionTwo As System.Windows.Forms.CheckBox
    Friend WithEvents OptionOne As System.Windows.Forms.CheckBox
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OptionSix As System.Windows.Forms.CheckBox
    Friend WithEvents OptionFour As System.Windows.Forms.CheckBox
    Friend WithEvents ClearItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondaryButton As System.Windows.Forms.Button
    Friend WithEvents ItemList As System.Windows.Forms.ListBox
    Friend WithEvents CountSelector As System.Windows.Forms.NumericUpDown
    Friend WithEvents ItemContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DefaultItemsItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FirstMenuEntry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondMenuEntry As System.Windows.Forms.ToolStripMenuItem
End Class
