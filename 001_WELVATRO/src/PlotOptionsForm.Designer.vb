<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PlotOptionsForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ScaleGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AxisGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MaxValueLabel As System.Windows.Forms.Label
    Friend WithEvents MaxValueCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SameScaleCheck As System.Windows.Forms.CheckBox
    Friend WithEvents MaxLimitLabel As System.Windows.Forms.Label
    Friend WithEvents MaxCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MaxXLabel As System.Windows.Forms.Label
    Friend WithEvents MaxXCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MaxYLabel As System.Windows.Forms.Label
    Friend WithEvents MaxYCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LineGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LineEnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents SameInputPanel As System.Windows.Forms.Panel
    Friend WithEvents NotSameInputPanel As System.Windows.Forms.Panel
    Friend WithEvents ThresholdPanel As System.Windows.Forms.Panel
    Friend WithEvents LineThresholdCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ThresholdLabel As System.Windows.Forms.Label
    Friend WithEvents LegendGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LegendEnableCheck As System.Windows.Forms.CheckBox
    Friend WithEvents LogScaleCheck As System.Windows.Forms.CheckBox
End Class
