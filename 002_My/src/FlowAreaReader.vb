''' <summary>
''' Extends UnsteadyResultsFile with state for reading 2D flow area output. It holds slash-separated
''' group paths for time-series, summary and geometry data, and one record per area with its
''' bounding box, cell and face totals and start and end indexes. The cached depths, velocities and
''' elevations belong to the single step held in _cachedStep. Max stages are kept per area name in a
''' dictionary with a queue of names beside it, under a 24-area constant. Separate lock objects
''' guard the max-stage, shape, connection, refresh and series state, and Gravity is fixed at 9.81.
''' </summary>
Public Class FlowAreaReader
    Inherits UnsteadyResultsFile
    Private _terrain As RasterTile
    Private _activeAreas() As Boolean

    Private ReadOnly _flowAreas As List(Of FlowAreaRecord)
    Private _stepCount As Integer

    Private _times() As Single

    Private _timeStep As Single

    Private _dataPath As String
    Private ReadOnly _syncRoot As Object

    Private _cachedStep As Integer
    Private _cachedDepths() As Single
    Private _cachedVelocities() As Single
    Private _cachedElevations() As Single

    Private _minElevations() As Single
    Private _maxElevations() As Single

    Private Const AreaSeriesRoot As String = "Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series/2D Flow Areas/"

    Private Const AreaSummaryRoot As String = "Results/Unsteady/Output/Output Blocks/Base Output/Summary Output/2D Flow Areas/"
    Private Const AreaGeometryRoot As String = "Geometry/2D Flow Areas"

    Private Shared ReadOnly _outputGroups() As String

    Private Const Gravity As Double = 9.81

#Region "Manning's n lookup tables"
    Private ReadOnly _manningTables As HashSet(Of String)
    Private _manningIndexes() As Integer, _manningValues() As Double
    Private _defaultManning As Double
    Private _hasManning As Boolean
#End Region

#Region "Max stages per 2D area"
    Private ReadOnly _maxStageLock As Object
    Private ReadOnly _maxStages As Dictionary(Of String, Single())
    Private ReadOnly _maxStageOrder As Queue(Of String)
    Private Const MaxCachedAreas As Integer = 24
    Private ReadOnly _shapeLock As Object
    Private _shapes As ShapeDocument
#End Region

#Region "Summary output for 2D cell connections"
    Private ReadOnly _connectionSummary As Dictionary(Of String, Single())
    Private ReadOnly _connectionLock As Object

#End Region

#Region "Last time step read data block"
    Private _lastBlock As GridCache

#End Region

#Region "Auto refresh support"
    Private ReadOnly _refreshLock As Object
    Private _changedAreas() As Boolean
    Private _changedCells As List(Of Boolean())()
    Private _refreshSeries As List(Of ResultSeries)
    Private ReadOnly _seriesLock As Object
#End Region

    Private Class GridCache
        Public CellPoints()() As bsa.CellPoint
        Public CellCoordinates()() As Double
        Public TimeOffset As Double
        Public FaceStartIndex() As Integer
        Public FaceEndIndex() As Integer
        Public CellStartIndex() As Integer
        Public CellEndIndex() As Integer
    End Class

    Private Class FlowAreaRecord
        ''' <summary>
        ''' 2D flow area name.
        ''' </summary>
        Public Name As String

        Public MinX As Double
        Public MinY As Double
        Public MaxX As Double
        Public MaxY As Double
        Public CellTotal As Integer
        Public FaceTotal As Integer

        Public StartIndex As Integer

        Public EndIndex As Integer

        Public Neighbors() As Integer
        Public Boundaries() As Integer

        Public Times, Values As List(Of Double())

        Public ReadOnly Tags As HashSet(Of String)

        Public IsVisible As Boolean

        Public DrawOrder() As Integer

        Public Weights() As Single

    End Class
End Class
