<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MainToolbarSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContentLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PreviewPictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ContentPanel2 As System.Windows.Forms.Panel
    Friend WithEvents SecondaryToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolbarButtonTwo2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents SecondaryToolbarSeparatorFour2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarButtonThree2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarButtonFour2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorFive2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarButtonSeven2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarButtonEight2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarButtonEleven2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolbarSeparatorSix2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarButtonSixteen2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MainMenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenuItemTwo2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemFour2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemFive2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AddRowMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteLastRowMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteAllRowsMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItemTwo2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGridView
    Friend WithEvents ToolbarLabelOne2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ParametersComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolbarSeparatorTwo2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolbarButtonOne2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TablesComboBox2 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents TablesLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents IdColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTwo2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFour2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnFive2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RfColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RdmColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RaColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RwpColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEight2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSeven2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RrsColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RdColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnThree2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RnuColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOne2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSix2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GridContextMenu2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuItemSeven2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemEight2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearAllRowsMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemThree2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ParametersManagerMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolbarButtonFive2 As ToolStripButton
    Friend WithEvents LoadWorker2 As ComponentModel.BackgroundWorker
    Friend WithEvents ImportDataMenuItem2 As ToolStripMenuItem
    Friend WithEvents FromSteProjectMenuItem2 As ToolStripMenuItem
    Friend WithEvents HydraulicDatabaseMenuItem2 As ToolStripMenuItem
    Friend WithEvents HydrologicMenuItem2 As ToolStripMenuItem
End Class
