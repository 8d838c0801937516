' Holds the simulation form's state as fields only: scenario rows, numeric series, raster and
' vector geometry, a bounding box with cell size, and a boundary shape, with the Public fields
' reachable from outside the class.
Partial Public Class SimulationForm

    Private _isBusy As Boolean
    Private _inputPath As String
    Private _outputPath As String
    Public _rasterInfo As GeometryStructs.RasterInfo
    Public _vectorArrays As GeometryStructs.VectorArrays
    ''' <summary>
    ''' Unlike the other path fields, this starts as an empty string rather than Nothing.
    ''' </summary>
    Private _folderPath As String = ""
    Private _stepCount As Integer
    Public _results As TerrainModel.IndexPair
    Public _inputRows As List(Of ScenarioRow)
    Public _outputRows As List(Of ScenarioRow)
    Public _timeValues As List(Of Double)
    Public _rateValues As List(Of Double)
    Public _concentrations As List(Of Double)
    Public _depthValues As List(Of Double)
    Public _outputValues As List(Of Double)
    ''' <summary>
    ''' Each entry in both lists is a whole Double array.
    ''' </summary>
    Public _profileSeries, _resultSeries As List(Of Double())
    Public _simulationName As String
    ''' <summary>
    ''' Value is kept as text next to its Unit, so numeric use needs a conversion.
    ''' </summary>
    Public Structure ScenarioRow
        Public Name As String
        Public Value As String
        Public Unit As String
    End Structure

    Private _xMin As Double
    Private _yMin As Double
    Private _xMax As Double
    Private _yMax As Double
    Private _layerName As String
    Private _boundaryShape As MapWinGIS.Shape
    Private _cellWidth As Double
    Private _cellHeight As Double

    ''' <summary>
    ''' Private to this class; the structure does not tie the Times and Values array lengths
    ''' together.
    ''' </summary>
    Private Structure SeriesPair
        Public Times As Double()
        Public Values As Double()
    End Structure

End Class
