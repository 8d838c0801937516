<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ScenarioForm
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

    Friend WithEvents ScopeGroup As Windows.Forms.GroupBox
    Friend WithEvents RunButton As Windows.Forms.Button
    Friend WithEvents CancelButton As Windows.Forms.Button
    Friend WithEvents CalcWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OptionsGroup As Windows.Forms.GroupBox
    Friend WithEvents EnableCheck As Windows.Forms.CheckBox
    Friend WithEvents BrowseButton As Windows.Forms.Button
    Friend WithEvents PathBox As Windows.Forms.TextBox
    Friend WithEvents UnitsLabel As Windows.Forms.Label
    Friend WithEvents RangeGroup As Windows.Forms.GroupBox
    Friend WithEvents SeriesRadio As Windows.Forms.RadioButton
    Friend WithEvents DepthInput As Windows.Forms.NumericUpDown
    Friend WithEvents DepthLabel As Windows.Forms.Label
    Friend WithEvents WidthInput As Windows.Forms.NumericUpDown
    Friend WithEvents WidthLabel As Windows.Forms.Label
    Friend WithEvents LengthInput As Windows.Forms.NumericUpDown
    Friend WithEvents LengthLabel As Windows.Forms.Label
    Friend WithEvents MeanRadio As Windows.Forms.RadioButton
    Friend WithEvents MaxRadio As Windows.Forms.RadioButton
    Friend WithEvents OptionsPanel As Windows.Forms.Panel
    Friend WithEvents TypeCombo As Windows.Forms.ComboBox
    Friend WithEvents TypeLabel As Windows.Forms.Label
    Friend WithEvents CategoryCombo As Windows.Forms.ComboBox
    Friend WithEvents CategoryLabel As Windows.Forms.Label
    Friend WithEvents NoteLabel As Windows.Forms.Label
    Friend WithEvents SlopeInput As Windows.Forms.NumericUpDown
End Class
