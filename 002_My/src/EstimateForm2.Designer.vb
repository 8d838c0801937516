<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EstimateForm2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MaxLabel As System.Windows.Forms.Label
    Friend WithEvents MidLabel As System.Windows.Forms.Label
    Friend WithEvents MinLabel As System.Windows.Forms.Label
    Friend WithEvents ValueSlider As System.Windows.Forms.TrackBar
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents DensityBox As System.Windows.Forms.TextBox
    Friend WithEvents EnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SpacingBox As System.Windows.Forms.TextBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents EstimateLabel As System.Windows.Forms.Label
End Class
