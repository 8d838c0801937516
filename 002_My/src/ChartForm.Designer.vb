<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChartForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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

    Friend WithEvents ActionButton As Button
    Friend WithEvents ChartView As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents HelpHints As System.Windows.Forms.HelpProvider
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
End Class
