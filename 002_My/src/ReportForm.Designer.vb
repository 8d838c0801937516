<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ReportForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ResultsGroup As GroupBox
    Friend WithEvents SourceCombo As ComboBox
    Friend WithEvents SourceLabelControl As Label
    Friend WithEvents RunButtonControl As Button
    Friend WithEvents StopButtonControl As Button
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Progress As ProgressBar
    Friend WithEvents RowMenu As ContextMenuStrip
    Friend WithEvents RefreshMenuItem As ToolStripMenuItem
    Friend WithEvents FilterCombo As ComboBox
    Friend WithEvents ExportButton As Button
    Friend WithEvents FormatCombo As ComboBox
    Friend WithEvents FormatLabel As Label
    Friend WithEvents StatusLabel As Label
    Friend WithEvents CountUpDown As NumericUpDown
    Friend WithEvents CountLabel As Label
    Friend WithEvents ColumnCombo As ComboBox
    Friend WithEvents ColumnLabel As Label
    Friend WithEvents SortCombo As ComboBox
End Class
