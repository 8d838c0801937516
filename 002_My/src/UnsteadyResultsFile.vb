' Holds the contents of an unsteady results file: path constants for structures, time series and
' output blocks, cell and face arrays, depth and velocity results, and caches of blocks, series,
' indexes and values. Separate lock objects guard the block and series caches. Dispose releases
' the depth and velocity results when they are present and clears the cell and face block lists
' under the block lock. It then clears the series cache under the series lock and finally marks
' the file not open; the index and value caches are left as they are. NumberOfSteps serves as the
' item count of IFeatureSource2.
Partial Public Class UnsteadyResultsFile
    Implements IDisposable
    Implements IFeatureSource2

#Region "Static variables"

#Region "Constants"

    Private Const StructuresPath As String = "Geometry/Structures"
    Private Const TimeSeriesPath As String = "Results/Unsteady/Output/Output Blocks/DSS Hydrograph Output/Unsteady Time Series"
    Private Const OutputBlocksPath As String = "Results/Unsteady/Output/Output Blocks"

#End Region 'Constants

#End Region 'Static variables

#Region "Fields"

    Private ReadOnly _runSettings As RunSettings
    Friend ReadOnly _datasetInfos As List(Of UnsteadyResultsFile.DatasetInfo)
    Friend _readOffset As Long
    Private _shapeDocument As ShapeDocument
    Private _isOpen As Boolean
    Private _cellStarts As Integer()
    Private _cellCounts As Integer()
    Private _cellTypes As Byte()
    Private _cellIndexes As Integer()
    Private _depthResult As WaterFlowResult
    Private _velocityResult As WaterFlowResult
    Private _faceCount As Integer
    Private _faceStarts As Integer()
    Private _faceCounts As Integer()
    Private _faceValues As Single()
    Private _faceIndex As UnsteadyResultsFile.IndexedValues
    Private _faceTypes As Byte()
    Private _faceIndexes As Integer()
    Private _facePoints As Integer()
    Private _minValues As Single()
    Private _maxValues As Single()
    Private ReadOnly _cellLock As Object
    Private _blockCount As Integer
    Private ReadOnly _cellBlocks As List(Of Single())
    Private ReadOnly _faceBlocks As List(Of Single())
    Private _resultSeries As List(Of ResultSeries)
    Private ReadOnly _seriesLock As Object
    Private ReadOnly _seriesCache As Dictionary(Of String, Double())
    Private ReadOnly _seriesIndexes As Dictionary(Of String, Integer)
    Private _runOptions As List(Of RunOptions)
    Private ReadOnly _blockLock As Object
    Private _timeSeriesBlocks As List(Of UnsteadyResultsFile.TimeSeriesBlock)
    Private _times As Double()
    Private ReadOnly _indexCache As Dictionary(Of String, Integer())
    Private _timesLoaded As Boolean
    Private _geometryLoaded As Boolean
    Private _facesLoaded As Boolean
    Private ReadOnly _valueCache As Dictionary(Of String, Single())

#End Region 'Fields

#Region "Class Properties"

    Friend ReadOnly Property IsReady As Boolean

    Public Shared ReadOnly Property NoDataValue As Single

    Public Overridable ReadOnly Property NumberOfSteps As Integer Implements IFeatureSource2.ItemCount

    Public ReadOnly Property Project As RunSettings

    Public ReadOnly Property Geometry As ShapeDocument

    Public ReadOnly Property Depth As WaterFlowResult

    Public ReadOnly Property Velocity As WaterFlowResult

    Public ReadOnly Property HasFaces As Boolean

    Friend ReadOnly Property BlockLength As Integer

#End Region 'Class Properties

    ''' <summary>
    ''' Releases the depth and velocity results and empties the cached blocks and series.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _depthResult?.Dispose()
        _velocityResult?.Dispose()
        SyncLock _blockLock
            _cellBlocks.Clear()
            _faceBlocks.Clear()
        End SyncLock
        SyncLock _seriesLock
            _seriesCache.Clear()
        End SyncLock
        _isOpen = False
    End Sub

#Region "private classes"

    Friend NotInheritable Class SectionData

#Region "Attributes"

        Public ReachIndex As Integer
        Public SectionIndex As Integer
        Public StartIndex As Integer
        Public EndIndex As Integer
        Public Station As Double
        Public _elevations As Double()
        Public _stations As Double()
        Public MinElevation As Double
        Public MaxElevation As Double
        Public IsActive As Boolean
        Public _roughness As Double()

#End Region 'Attributes

    End Class

    Friend Class IndexedValues
#Region "Attributes"

        Public _indexes As Integer()
        Public _values As Single()

#End Region 'Attributes

    End Class

    Private NotInheritable Class ArraySet
        Public _xCoords As Double()
        Public _yCoords As Double()
        Public _zCoords As Double()
        Public _magnitudes As Double()
    End Class

#End Region 'private classes

#Region "public classes"

    Friend Class DatasetInfo
        Public Name As String
        Public Id As String
        Public Path As String
        Public Units As String
        Public Rows As Integer
        Public Columns As Integer
        Public _data As Single()
        Public StartTime As Long
        Public EndTime As Long
        Public Count As Integer
        Public Capacity As Integer
        Public _xValues As Single()
        Public _yValues As Single()
        Public _minimums As Single()
        Public _maximums As Single()
        Public _valid As Boolean()
        Public _flags As Boolean()
        Public _weights As Single()
        Public _offsets As Single()
        Public _lengths As Integer()
        Public _starts As Integer()
        Public _mins As Single()
        Public _maxs As Single()
        Public _averages As Single()
        Public _ranks As Integer()
        Public _orders As Integer()
        Public _scales As Single()
        Public _biases As Single()
        Public _tolerances As Single()
        Public _keys As Integer()
        Public _tags As Integer()
        Public _enabled As Boolean()
    End Class

#Region "Private Classes"

    Private NotInheritable Class TimeSeriesBlock
        Public _heights As Single()
        Public _depths As Single()
        Public _indexes As Integer()
        Public _ranks As Integer()
        Public _flows As Single()
        Public _velocities As Single()
        Public _areas As Single()
        Public Label As String
        Public Units As String
    End Class

#End Region 'Private Classes

#End Region 'public classes
End Class
