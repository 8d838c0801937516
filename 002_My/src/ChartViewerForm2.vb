' Keeps a chart form's data as Double arrays: X and Y values plus three further series.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports MapWinGIS

Public Class ChartViewerForm2

    Private xValues() As Double
    Private yValues() As Double

    Private seriesA() As Double
    Private seriesB() As Double
    Private seriesC() As Double


End Class
