' Keeps one settings form's chart state in private fields: an integer mode, caption strings, a
' preset name, and a separate font for each chart text element.
Partial Public Class ChartSettingsForm
    Private _chartMode As Integer
    Private _chartTitleText As String
    Private _xAxisTitleText As String
    Private _yAxisTitleText As String
    Private _presetName As String

    Private _titleFont As System.Drawing.Font
    Private _axisFont As System.Drawing.Font
    Private _labelAxisFont As System.Drawing.Font
    Private _legendFont As System.Drawing.Font
    Private _chartFont As System.Drawing.Font
End Class
