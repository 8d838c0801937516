<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GridEditorForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGridView
    Friend WithEvents SecondFilterCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondFilterLabel As System.Windows.Forms.Label
    Friend WithEvents FirstFilterCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FirstFilterLabel As System.Windows.Forms.Label
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CutMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetValuesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemNameColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QuantityColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodeColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CategoryColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StockColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SupplierColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FirstActionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SecondActionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ThirdActionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents FourthActionColumn As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SelectColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
