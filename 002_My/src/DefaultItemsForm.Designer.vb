<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DefaultItemsForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ItemsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ItemsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SecondButton As System.Windows.Forms.Button
    Friend WithEvents ItemsList As System.Windows.Forms.ListBox
    Friend WithEvents ValueSpinner As System.Windows.Forms.NumericUpDown
    Friend WithEvents ValueCaption As System.Windows.Forms.Label
    Friend WithEvents ValueSelector As System.Windows.Forms.ComboBox
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents ItemsContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DefaultItemsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemsMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ItemsMenuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ItemsMenuItemFour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThirdButton As System.Windows.Forms.Button

End Class
