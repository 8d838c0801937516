''' <summary>
''' Holds a surface-plot form's state: a public SurfaceModified flag outside code can read or set,
''' arrays of surface, bed and water-surface values, reset and sort flags, and scalar elevation and
''' depth values.
''' </summary>
Public Class SurfacePlotForm
    Public SurfaceModified As Boolean
    Private surfaceValues() As Double
    Private sorted As Boolean
    Private riverReset As Boolean
    Private reachreset As Boolean
    Private rowCount As Integer
    Private colCounts() As Integer
    Private bedvalues() As Double
    Private Wsevalues() As Double
    Private elevation As Double
    Private deltaz As Double
    Private columns As Integer
    Private grddemName As String
    Private hasGridded As Boolean
    Private tmpSurface As Double
    Private surrogateSE As Double
    Private tmpflowdepth As Double
    Private flowdepthLastKnown As Double


End Class
