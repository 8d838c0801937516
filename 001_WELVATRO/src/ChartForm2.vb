' Declares private string label arrays and double coordinate arrays for this partial form class.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class ChartForm2
    Private RowLabels() As String
    Private ColumnLabels() As String
    Private XValues() As Double
    Private YValues() As Double
End Class
