' Collects the HDF5 group paths of a HEC-RAS plan results file as public constants, together with
' private read-only fields for plan metadata, geometry extents, grid dimensions and per-cell
' result arrays, plus a mutable current step index. The HDF.PInvoke import brings in the native
' HDF5 bindings. The unsteady and summary paths all repeat BaseOutputPath as a literal prefix
' rather than building on it, so a change to that prefix must be made in each of them by hand.
Imports HDF.PInvoke

''' <summary>
''' Defines HDF5 data paths and constants for reading HEC-RAS solution files.
''' </summary>
Public Class PlanResultsFile
    Public Const FileFormatVersion As String = "STE 1D/2D Results 1.0"
    Public Const GridName As String = "DEM Grid"
    Public Const PlanInformationPath As String = "/Plan Data/Plan Information"
    Public Const CrossSectionsPath As String = "/Geometry/Cross Sections"
    Public Const RiverCenterlinesPath As String = "/Geometry/River Centerlines"
    ''' <summary>
    ''' GeometryGridPath, UnsteadyGridPath and SummaryGridPath each end in the same text as
    ''' GridName, so renaming the grid means editing all four constants together.
    ''' </summary>
    Public Const GeometryGridPath As String = "/Geometry/2D Flow Areas/DEM Grid"
    Public Const BaseOutputPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output"
    Public Const UnsteadyTimeSeriesPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series"
    Public Const UnsteadyCrossSectionsPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series/Cross Sections"
    Public Const UnsteadyGridPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series/2D Flow Areas/DEM Grid"
    Public Const SummaryCrossSectionsPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Summary Output/Cross Sections"
    Public Const SummaryGridPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Summary Output/2D Flow Areas/DEM Grid"

    Private Shared ReadOnly ReferenceDate As Date = New Date(1899, 12, 30)
    Private Const DateTimeLength As Integer = 19
    Private Const ShortDateTimeLength As Integer = 16

    ''' <summary>
    ''' 262144 bytes is 2^18, that is 256 KiB.
    ''' </summary>
    Private Const BufferSize As Integer = 262144

    Private ReadOnly filePath As String
    Private ReadOnly planFile As String
    Private ReadOnly geometryFile As String
    Private ReadOnly flowFile As String
    Private ReadOnly simulationStart As Double
    Private ReadOnly simulationEnd As Double
    Private ReadOnly unitSystem As String
    Private ReadOnly layers As List(Of SpatialLayer)
    Private ReadOnly crossSectionCount As Integer
    Private ReadOnly crossSectionStations As Double()
    Private ReadOnly minX As Double
    Private ReadOnly maxX As Double
    Private ReadOnly minY As Double
    Private ReadOnly maxY As Double
    Private ReadOnly gridRows As Integer
    Private ReadOnly gridColumns As Integer
    Private ReadOnly baseCounts As Integer()
    Private ReadOnly summaryCounts As Integer()
    Private ReadOnly cellValues As Single()
    Private ReadOnly cellSize As Double
    Private ReadOnly stepCount As Integer
    ''' <summary>
    ''' currentStep is the only field here not declared ReadOnly, so it is the one field that can be
    ''' reassigned after construction; the other fields keep the values or array references the
    ''' constructor gives them.
    ''' </summary>
    Private currentStep As Integer
    Private ReadOnly bedElevations As Single()
    Private ReadOnly waterSurface As Single()
    Private ReadOnly depths As Single()
    Private ReadOnly velocities As Single()
    Private ReadOnly shearStresses As Single()
    Private ReadOnly bedChanges As Single()
    Private ReadOnly maxWaterSurface As Single()
    Private ReadOnly maxDepths As Single()

    Public ReadOnly Property PlanTitle As String
    Public ReadOnly Property PlanIndex As Integer
End Class
