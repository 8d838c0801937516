' Declares an abstract base class that extends UnsteadyResultsFile with cross-section reading
' state. It holds result-file group paths for time series, summary output, geometry and
' centerlines, plus counts, result arrays and mesh blocks that derived classes can reach directly.
Option Explicit

Imports System.Collections.Generic
Imports System.Runtime.InteropServices.Marshal

Public MustInherit Class CrossSectionReaderBase
    Inherits UnsteadyResultsFile

#Region "Stored Paths for HEC-RAS Data"

    ' Stored Paths for HEC-RAS Data
    Protected Const UnsteadyCrossSectionsPath As String = "Results/Unsteady/Output/Output Blocks/Base Output/Unsteady Time Series/Cross Sections"
    Protected Const SummaryCrossSectionsPath As String = "Results/Unsteady/Output/Output Blocks/Base Output/Summary Output/Cross Sections"
    Protected Const GeometryCrossSectionsPath As String = "Geometry/Cross Sections"
    Protected Const RiverCenterlinesPath As String = "Geometry/River Centerlines"

#End Region

#Region "Private Fields"

    Protected _sectionCount As Integer
    Protected _stepCount As Integer

#End Region

#Region "Shared Property"

    Protected _elevations As Single()
    Protected _flows As Single()
    Protected _velocities As Single()
    Protected _timeValues As Double()
    ''' <summary>
    ''' Jagged arrays have one inner array per outer element, and the inner lengths may differ.
    ''' </summary>
    Protected _stageSeries As Double()()
    Protected _flowSeries As Double()()
    Protected _areaSeries As Double()()
    Protected _waterSurfaceSeries As Double()()
    Protected _energySeries As Double()()
    Protected _names As String()
    Protected _indices As Integer()
    Protected _counts As Integer()
    ''' <summary>
    ''' ReadOnly only fixes the list reference after construction, so its contents can still change.
    ''' </summary>
    Protected ReadOnly _blocks As List(Of MeshData)

#End Region

#Region "Private Fields for DB"

    Private _meshData As MeshData
    ''' <summary>
    ''' Because this field is ReadOnly, the object used for locking can't be replaced after
    ''' construction.
    ''' </summary>
    Private ReadOnly _lockObject As Object
    Private _floatBuffer1 As Single()
    Private _floatBuffer2 As Single()
    Private _floatBuffer3 As Single()
#End Region

#Region "Public Fields"
    ''' <summary>
    ''' A ReadOnly auto-property can only be assigned in a constructor or by its initializer.
    ''' </summary>
    Public ReadOnly Property Results As ShapeDocument
#End Region

#Region "Constants"
#End Region


End Class
