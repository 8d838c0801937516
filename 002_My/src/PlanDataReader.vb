' Holds the absolute group paths of a plan result file and the state used while reading it. This
' state includes file, plan and geometry names, mesh data, value arrays and single-precision
' buffers. It also keeps running count, total, low and high fields alongside public Index,
' Minimum, Maximum and Average properties.
Option Explicit
Option Strict On

Imports System.Runtime.InteropServices.Marshal

Public Class PlanDataReader

#Region "HDF Paths"

    ''' <summary>
    ''' These paths begin with a slash, so they are absolute from the file root. They are Public so
    ''' other classes can reuse them.
    ''' </summary>
    Public Const PlanInfoPath As String = "/Plan Data/Plan Information"
    Public Const GeometryCrossSectionsPath As String = "/Geometry/Cross Sections"
    Public Const RiverCenterlinesPath As String = "/Geometry/River Centerlines"
    Public Const BaseOutputPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output"
    ''' <summary>
    ''' This path nests inside the earlier ones: BaseOutputPath plus "/Unsteady Time Series" gives
    ''' this value, and adding "/Cross Sections" gives UnsteadyCrossSectionsPath.
    ''' </summary>
    Public Const UnsteadyTimeSeriesPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series"
    Public Const UnsteadyCrossSectionsPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series/Cross Sections"
    Public Const SummaryCrossSectionsPath As String = "/Results/Unsteady/Output/Output Blocks/Base Output/Summary Output/Cross Sections"

#End Region

#Region "Private Static Fields"

    ''' <summary>
    ''' A Shared ReadOnly field keeps the default Date value unless a Shared constructor assigns it.
    ''' </summary>
    Private Shared ReadOnly _baseDate As Date

#End Region

#Region "Private Const Fields"

    Private Const _longDateLength As Integer = 19

    Private Const _shortDateLength As Integer = 16

#End Region

#Region "Private Fields"
    Private ReadOnly _filePath As String
    ''' <summary>
    ''' ReadOnly array fields fix only the array reference, so their elements can still be written.
    ''' </summary>
    Private ReadOnly _meshes As GeometryStructs.TinMesh()
    Private ReadOnly _mesh As GeometryStructs.TinMesh
    Private ReadOnly _firstValues As Double()
    Private ReadOnly _secondValues As Double()
    Private ReadOnly _planName As String
    Private ReadOnly _planFile As String
    Private ReadOnly _geometryFile As String
    Private ReadOnly _lowLimit As Double
    Private ReadOnly _highLimit As Double
    ''' <summary>
    ''' These fields are not ReadOnly, so they can change after construction, unlike the limits
    ''' above.
    ''' </summary>
    Private _count As Integer
    Private _total As Double
    Private _low As Double
    Private _high As Double
    Private _floatValues1 As Single()
    Private _floatValues2 As Single()
    Private _floatValues3 As Single()
    Private _floatValues4 As Single()
    Private _floatValues5 As Single()
    Private _floatValues6 As Single()

#End Region

#Region "Public Properties"

    ' Define properties to share each value with external class
    Public Shared ReadOnly Property EmptyValue As Object

#End Region

#Region "Shared Properties"

    Public ReadOnly Property Label As String

#End Region

#Region "Public Properties"
    Public ReadOnly Property Index As Integer
    Public ReadOnly Property Minimum As Double
    Public ReadOnly Property Maximum As Double

    Public ReadOnly Property Average As Double

#End Region

#Region "Constructors"
#Region "Private Methods"
#Region "Interactive Mode"
#End Region

#End Region
#End Region
#Region "Hdf Writing Interface"
#End Region
End Class
