' Declares private fields: two integers, three Double arrays, a Chart reference and a string.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class ResultsChartForm
    Dim loc_x As Integer
    Dim loc_y As Integer
    Dim series_x() As Double
    Dim series_y() As Double
    Dim loc_chart As Chart
    Dim loc_trans As String
    Dim series_z() As Double
End Class
