' Holds shared and per-instance state for a partial chart form, plus two nested holders that pair
' string keys with values and group one chart's title, series pairs, untyped object-array rows,
' Chart control and values grid.
Imports System.Windows.Forms.DataVisualization.Charting

Partial Public Class ChartsForm

    Private Shared ReadOnly app_culture As Globalization.CultureInfo

    Private Shared ReadOnly creation_time As DateTime

    Private current_progress As Integer

    Public Property SelectedChartIndex() As Integer

    Private Class SeriesPair
        Public Key As String
        Public Value As String
    End Class

    Private Class ChartDataSet
        Public Title As String
        Public Pairs As List(Of SeriesPair)
        Public Rows As List(Of Object())
        Public ChartControl As Chart
        Public ValuesGrid As DataGridView
    End Class

End Class
