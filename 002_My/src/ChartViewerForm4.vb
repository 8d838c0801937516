' Holds the state of a chart viewer form. This includes the loaded model group and results file,
' and the list of result series with the one on show. It also keeps the pin and auto-refresh
' flags, plus bookkeeping for highlighted points, strip lines and hidden series. Nested classes
' group the arrays of one series and the styling of one point.
Option Strict On
Imports System.Globalization
Imports System.Windows.Forms.DataVisualization.Charting

''' <summary>
''' Form displaying a chart and time-series table.
''' </summary>
Partial Public Class ChartViewerForm4
    Private _modelGroup As ModelGroup
    Private _resultsFile As UnsteadyResultsFile
    Private _seriesList As List(Of ResultSeries)
    Private _currentSeries As ResultSeries, _section As SectionExporter.SectionGeometry
    Private _state As SeriesState
    Private _isLoading, _isPinned As Boolean, _autoRefresh As Boolean
    Private _selectedIndex As Integer
    Private _currentKey As String
    ''' <summary>
    ''' Each entry pairs a chart DataPoint with a marker style, a size and a colour.
    ''' </summary>
    Private ReadOnly _highlightedPoints As List(Of PointStyle)
    Private ReadOnly _stripLines As List(Of StripLine)
    ''' <summary>
    ''' Reference to the currently selected legend item.
    ''' </summary>
    Private _selectedSeries As Series

    ''' <summary>
    ''' A HashSet keeps each string at most once, so adding the same string twice leaves one entry.
    ''' </summary>
    Private ReadOnly _hiddenSeries As HashSet(Of String)

    Private Shared ReadOnly _culture As CultureInfo
    Private Const MapTimeLabel As String = "Map time"
    Private Shared ReadOnly _timeUnits As String()

#Region " Support classes "

    ''' <summary>
    ''' Bundles parallel result arrays, a step count, a label and rising and flagged flags for one
    ''' series at position Index.
    ''' </summary>
    Private NotInheritable Class SeriesState
        Public Index As Integer


        Public Depths() As Double
        Public Velocities() As Double
        Public Flows() As Double
        Public WaterLevels() As Double
        Public Cells() As Integer

        Public Elevations() As Double
        Public Faces() As Integer
        Public Rainfall() As Double

        Public IsRising, IsFlagged As Boolean

        Public Infiltration() As Double
        Public Volumes() As Double

        Public Steps As Integer

        Public Label As String, Areas() As Double, Perimeters() As Double, Widths() As Double, Slopes() As Double, Storage() As Double, Discharges() As Double, Residuals() As Double

    End Class

    Private NotInheritable Class PointStyle
        Public Point As DataPoint
        Public Marker As MarkerStyle
        Public Size As Integer
        Public Tint As Color
    End Class

#End Region
End Class
