<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TextureExportForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Friend WithEvents OptionsGroup As GroupBox
    Friend WithEvents AutoScaleCheck As CheckBox
    Friend WithEvents CloseButton As Button
    Friend WithEvents PathTextBox As TextBox
    Friend WithEvents PathLabel As Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents SaveButton As Button
    Friend WithEvents BrowseButton As Button
    Friend WithEvents LayerComboBox As ComboBox
    Friend WithEvents LayerLabel As Label
    Friend WithEvents ValueFieldComboBox As ComboBox
    Friend WithEvents ValueFieldLabel As Label
    Friend WithEvents ExportWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents StyleComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents StyleLabel As System.Windows.Forms.Label
    Friend WithEvents TextureLabel As System.Windows.Forms.Label
    Friend WithEvents TextureComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FlowDepthLabel As System.Windows.Forms.Label
End Class
