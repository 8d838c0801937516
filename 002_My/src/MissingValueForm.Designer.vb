<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MissingValueForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents SourceGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SourceTimeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SourceValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SourceGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ResultGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGridView
    Friend WithEvents ResultTimeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultValueColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LoadButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FillContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InterpolateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExtrapolateMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InterpolateWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents WorkProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents AutoIntervalMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents RemoveMissingMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents InterpolateMissingMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
