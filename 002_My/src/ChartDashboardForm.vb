' Declares form-level state: record and step counts, observed, estimated and result value arrays,
' a chart reference and a method name.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class ChartDashboardForm

    Dim recordCount As Integer
    Dim progressStep As Integer
    Dim observedValues() As Double, estimatedValues() As Double
    Dim activeChart As Chart, methodName As String
    Dim resultValues() As Double

End Class
