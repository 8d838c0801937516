''' <summary>
''' Describes a 2D results file. Public constants give its format id, main group name and absolute
''' slash-separated paths to plan information, area geometry and structures, and to time-series and
''' summary output for areas and area connections. File, project and plan names, times, units, time
''' zone and intervals are ReadOnly, so only construction can set them. The current index, current
''' time and open flag can change afterwards. Hydraulic and summary results are lists of Single
''' arrays, BufferSize is &amp;H40000 (262,144) and PathToken records a piece of path text with its
''' delimiter and position.
''' </summary>
Public Class ResultsFile
    Public Const FormatId As String = "STE 2D Results 1.0"
    Public Const MainGroup As String = "Main"
    Public Const PlanInfoPath As String = "/Plan Data/Plan Information"
    Public Const GeometryAreasPath As String = "/Geometry/2D Flow Areas"
    Public Const BaseOutputPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output"
    Public Const TimeSeriesPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series"
    Public Const AreaTimeSeriesPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series/2D Flow Areas"
    Public Const AreaSummaryPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Summary Output/2D Flow Areas"
    Public Const StructuresPath As String = "/Geometry/Structures"
    Public Const ConnTimeSeriesPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series/SA 2D Area Conn"
    Public Const ConnSummaryPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Summary Output/SA 2D Area Conn"
    Public Shared ReadOnly AllPaths As String()

#Region "Everything summary output"
    Private Shared ReadOnly _summaryNames() As String
#End Region

#Region "Summary output for 2D face hydraulic data"
    Private ReadOnly _timeSteps As List(Of TimeStepResult)
#End Region

#Region "Summary output for 2D cell connections for each 2D flow area"
    Private ReadOnly _connectionValues As List(Of Single())

#End Region

#Region "Summary output for maximum velocity for each 2D flow area"
    Private ReadOnly _maxVelocities As List(Of Single)
#End Region

    Public Shared ReadOnly VariableNames As String()
    Private Shared ReadOnly _unitNames As String()
    Private Shared ReadOnly _referenceDate As Date

    Private Const HeaderLength As Integer = 19
    Private Const BufferSize As Integer = &H40000
    Private ReadOnly _filePath As String
    Private ReadOnly _projectPath As String
    Private ReadOnly _planName As String
    Private ReadOnly _startTime As Double
    Private ReadOnly _endTime As Double, _units As String, _timeZone As String, _outputInterval As Double
    Private ReadOnly _areas As List(Of FlowAreaSummary)
    Private ReadOnly _computeInterval As Double
    Private ReadOnly _planTitle As String
    Private ReadOnly _version As String
    Private _currentIndex As Integer
    Private _currentTime As Double
    Private _isOpen As Boolean
#Region "Hydraulic data"
    Private ReadOnly _flows As List(Of Single())
    Private ReadOnly _velocities As List(Of Single())
    Private ReadOnly _elevations As List(Of Single())

    Private ReadOnly _connections As List(Of Single())

    Private ReadOnly _depths As List(Of Single())
    Private ReadOnly _volumes As List(Of Single())
    Private ReadOnly _faceFlows As List(Of Single())
    Private ReadOnly _faceVelocities As List(Of Single())


#End Region

    Private Structure PathToken
        Dim Text As String
        Dim Delimiter As Char
        Dim Position As Integer
    End Structure

End Class
