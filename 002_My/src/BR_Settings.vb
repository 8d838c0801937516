' Holds a form's state fields, a plain settings record and two buffered sources that serve
' single-precision values in fixed-length blocks. Each source returns one element through
' GetValue. LoadBlock passes a value array, the block number and the results file's BlockLength to
' Slice. AllocateBuffer makes a buffer of that same BlockLength. WaterFlowResult takes its array
' from the results file's dataset picked by its kind, while FlowSeries uses an array held in its
' own field.
Imports System.ComponentModel
Imports sw = System.Diagnostics.Stopwatch

Public Class MainForm25

    'Preliminary data and variables
    Private _settings As RunSettings
    Private _projectData As Hdf5Interop.ProjectData
    Private _isLoaded As Boolean
    Private _isRunning As Boolean
    Private _isCancelled As Boolean
    Private _lowerLimit As Double
    Private _upperLimit As Double
    Private _inputPath As String
    Private _outputPath As String
    Private _hasResults As Boolean

    Private _items As List(Of Object)
    Private _meshProject As MeshProject
    Private _mapController As MapController
    Private _datasets As List(Of Hdf5Interop.DatasetInfo)

    Private _isInitialized As Boolean
    Private _isDirty As Boolean

    Private _resultsFile As UnsteadyResultsFile
    Private _labelSet As LabelSet
    Private _selectedField As String
    Private _selectedUnits As String

    Private _shapeDocument As ShapeDocument

    Private _exportShapes As Boolean
    Private _modeText As String
    Private _limitText As String
    Private _thresholdText As String
    Private _scaleText As String
    Private _depthText As String
    Private _writeLog As Boolean
    Private _overwrite As Boolean

End Class

''' <summary>
''' Sections, _levels and _layerNames have no initializer, so callers must allow for Nothing before
''' indexing or iterating them.
''' </summary>
Public Class RunSettings

    Public _name As String
    Public _description As String
    Public _sourceFile As String
    Public _outputFile As String
    Public _unitsText As String
    Public _modeText As String
    Public _limitText As String
    Public _thresholdText As String
    Public _depthText As String

    Public Sections As List(Of ImageSpec)
    Public _levels As Double()
    Public _layerNames As String()
    Public _isEnabled As Boolean
    Public _includeHeader As Boolean
    Public _useDepth As Boolean
    Public _useScale As Boolean

    Public _writeLog As Boolean
    Public _overwrite As Boolean
    Public _isGrid As Boolean

    Public _showLegend As Boolean
    Public _maxThreads As Integer
    Public _compress As Boolean

    ''' <summary>
    ''' These read-only auto-properties can only be set from a constructor or initializer; otherwise
    ''' they keep their default of 0, False or Nothing.
    ''' </summary>
    Public ReadOnly Property ItemCount As Integer

    Public ReadOnly Property HasData As Boolean

    Public ReadOnly Property DisplayName As String

    Public ReadOnly Property DisplayUnit As String

End Class

Public Class WaterFlowResult
    Inherits BufferedSource

    Private ReadOnly _resultsFile As UnsteadyResultsFile
    Private ReadOnly _kind As ResultKind2

    Public ReadOnly Property Project As UnsteadyResultsFile
        Get
            Return _resultsFile
        End Get
    End Property

    Public ReadOnly Property ResultKind As ResultKind2
        Get
            Return _kind
        End Get
    End Property

    ''' <summary>
    ''' The name is fixed, so both result kinds report the same source name.
    ''' </summary>
    Public Overrides ReadOnly Property SourceName As String
        Get
            Return "BurialRateOutput"
        End Get
    End Property

    ''' <summary>
    ''' The values of this kind's dataset; the kind's number is its place in the file's dataset list.
    ''' </summary>
    Private ReadOnly Property Values As Single()
        Get
            ' The dataset is looked up again on each use, with the enum value as the position:
            ' Velocity (1) needs at least two datasets in the file's list.
            Return _resultsFile._datasetInfos(_kind)._data
        End Get
    End Property

    Public Overrides Function GetValue(ByVal index As Integer) As Double
        ' Widens Single to Double. An index past the array's end throws IndexOutOfRangeException.
        Return Values(index)
    End Function

    Protected Overrides Function LoadBlock(ByVal blockIndex As Integer) As Single()
        Return Slice(Values, blockIndex, _resultsFile.BlockLength)
    End Function

    Protected Overrides Function AllocateBuffer() As Single()
        ' VB array bounds give the upper index, so BlockLength 256 yields indices 0 to 255, and
        ' BlockLength 0 yields an empty array.
        Return New Single(_resultsFile.BlockLength - 1) {}
    End Function

    ''' <summary>
    ''' The numeric values double as dataset positions, so the file must list the water-surface
    ''' dataset before the velocity dataset.
    ''' </summary>
    Public Enum ResultKind2
        WaterSurface = 0
        Velocity = 1
    End Enum

End Class

Friend Class FlowSeries
    Inherits BufferedSource

    Private ReadOnly _resultsFile As UnsteadyResultsFile
    Private ReadOnly _options As RunOptions
    Private ReadOnly _isTimeSeries As Boolean

    ''' <summary>
    ''' Has no initializer here, so GetValue and LoadBlock need it assigned first or they fail on
    ''' Nothing.
    ''' </summary>
    Private _values As Single()
    Friend _isValid As Boolean

    Public Overrides ReadOnly Property SourceName As String
        Get
            Return "BurialRateError"
        End Get
    End Property

    Public Overrides Function GetValue(ByVal index As Integer) As Double
        Return _values(index)
    End Function

    Protected Overrides Function LoadBlock(ByVal blockIndex As Integer) As Single()
        Return Slice(_values, blockIndex, _resultsFile.BlockLength)
    End Function

    Protected Overrides Function AllocateBuffer() As Single()
        Return New Single(_resultsFile.BlockLength - 1) {}
    End Function

End Class
