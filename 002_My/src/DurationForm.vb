' Holds a duration form's state purely as private fields (numbers, arrays, a DataSet, a grid and a
' combo-box column) with no code here that reads or writes them.
Imports NetTopologySuite
Imports NetTopologySuite.Geometries
Imports NetTopologySuite.IO
Imports MathNet.Numerics.Statistics
Imports OSGeo.OGR
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Windows.Media.Animation
Public Class DurationForm
    ''' <summary>
    ''' Two export choices; cmode stores the current one, and it starts as Normal because an unset
    ''' enum field holds the value 0.
    ''' </summary>
    Public Enum ExportMode
        Normal
        Advanced
    End Enum
    Private TC As Double
    Private SedFlux As String
    Private ok As Double
    Private oj As Double
    Private RE1 As Double
    Private Ss As Double
    Private Mu As Double
    Private RhoS As Double
    Private ds As DataSet
    Private serieslist As Integer()
    Private Times As Double()
    Private Areas As Double()
    Private StressMeasures As Double()
    Private StressMethods As String()
    Private streamflows As Double()
    ''' <summary>
    ''' A jagged array, so each inner array is created separately, rows may differ in length, and
    ''' each row stays Nothing until assigned.
    ''' </summary>
    Private ConcentrationMatrix As Double()()
    Private Sa As Integer
    Private Ea As Integer
    Private t As Double
    Private TSS As Double
    Private Q As Double
    Private Tau As Double
    Private obs As Boolean
    Private k As String
    Private cy As String
    Private dy As String
    Private opath As String
    Private cmode As ExportMode
    Private changed As Boolean
    Private cdir As String
    Private dssopened As Integer
    Private pbar1 As DataGridView
    Private DataGridViewComboBoxColumn1 As DataGridViewComboBoxColumn
    Private permcheck As Boolean
    Private stresslist As List(Of String)
End Class
