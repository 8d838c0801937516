''' <summary>
''' Holds the state for reading DEM-grid results of an unsteady run: distance and elevation extents
''' and counts, station data, time-series and summary values, and four single-precision surface
''' buffers. It derives from UnsteadyResultsFile and overrides its NumberOfSteps property. The three
''' constants name the HDF5 group paths, without a leading slash, for the grid's time series,
''' summary output and geometry.
''' </summary>
Public Class GridResultsReader
    Inherits UnsteadyResultsFile

    Private minDistance As Double
    Private maxDistance As Double
    Private minElevation As Double
    Private maxElevation As Double
    Private distanceCount As Integer
    Private elevationCount As Integer
    Private planNumber As Integer
    Private baseOutputCounts As Integer()
    Private unsteadyCounts As Integer()
    Private stations As Single()
    Private downstreamStation As Single
    Private demTile As RasterTile
    Private inactiveFlags As Boolean()
    Private distanceList As List(Of Double())
    Private elevationList As List(Of Double())
    Private ReadOnly equationNames As List(Of String)
    Private ReadOnly bedChanges As List(Of Double())
    Private ReadOnly shearChanges As List(Of Double())
    Private steadyValues As Double()()
    Private unsteadyValues As Double()()
    Private seriesNames As String()
    ''' <summary>
    ''' Being ReadOnly, this reference cannot be swapped after construction, so every lock taken on
    ''' it stays on one object.
    ''' </summary>
    Private ReadOnly lockObject As Object
    Private maxFilterLength As Integer
    Private surface1 As Single()
    Private surface2 As Single()
    Private surface3 As Single()
    Private surface4 As Single()

    Private Const TimeSeriesGroup As String = "Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series/2D Flow Areas/DEM Grid"
    Private Const SummaryGroup As String = "Results/Unsteady/Output/Output Blocks/Base Output/Summary Output/2D Flow Areas/DEM Grid"
    Private Const GeometryGroup As String = "Geometry/2D Flow Areas/DEM Grid"

    Public Overrides ReadOnly Property NumberOfSteps As Integer

End Class
