' Imports the charting namespace for a form whose fields hold jagged series data, a value range
' and interval, X and Y point arrays, project settings, and one MapWinGIS shapefile.
Imports System.Windows.Forms.DataVisualization.Charting

Public Class ShapefileChartForm

    Private seriesData As Double()()
    Private minValue, maxValue, intervalValue As Double
    Private pointCount As Integer
    Private xValues() As Double
    Private yValues() As Double

    Private settingsList As List(Of ProjectSettings)

    Private showPointer As Boolean
    Private selectedIndex As Integer
    Private shapefile As MapWinGIS.Shapefile
End Class
