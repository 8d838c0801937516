<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aivec
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ImportButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ClearButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents StopButton As System.Windows.Forms.ToolStripButton
    Friend Shadows WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ImportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents CountTextBox As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents StatusLabel As ToolStripLabel
    Friend WithEvents RangeComboBox As ToolStripComboBox
    Friend WithEvents OptionsDropDown As ToolStripDropDownButton
    Friend WithEvents RandomMenuItem As ToolStripMenuItem
    Friend WithEvents MinHeightMenuItem As ToolStripMenuItem
    Friend WithEvents MaxHeightMenuItem As ToolStripMenuItem
    Friend WithEvents MinWidthMenuItem As ToolStripMenuItem
    Friend WithEvents MaxWidthMenuItem As ToolStripMenuItem
    Friend WithEvents WidthTextBox As ToolStripTextBox
    Friend WithEvents ResultColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn9 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents ResultColumn12 As DataGridViewTextBoxColumn
    Friend WithEvents ResultLabel As ToolStripLabel
End Class
