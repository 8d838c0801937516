' Keeps private state for a class built on the MapWinGIS library's Shapefile type: a layer path
' and field name, Double statistics and range settings, a source and a result Shapefile, per-class
' arrays, and a selected class and color with a Boolean flag.
Imports MapWinGIS
Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Rebar
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window


Public Class ShapefileClassForm

    Private LayerPath As String
    Private FieldName As String

    Private MinValue As Double
    Private MaxValue As Double
    Private MeanValue As Double
    Private StdDevValue As Double
    Private SumValue As Double
    Private TotalArea As Double
    Private RangeStart As Double
    Private RangeEnd As Double
    Private ClassWidth As Double
    Private ThresholdValue As Double
    Private ScaleFactor As Double
    Private OffsetValue As Double
    Private SourceShapefile As Shapefile
    Private ResultShapefile As Shapefile

    ''' <summary>
    ''' These arrays are declared without bounds, so each stays Nothing until ReDim or an assignment
    ''' gives it storage.
    ''' </summary>
    Private ClassCounts() As Integer
    Private ClassBreaks() As Double
    Private ShapeClasses() As Integer
    Private ClassColors() As Drawing.Color
    Private StartValue As Double
    Private EndValue As Double
    Private StepValue As Double
    Private AreaSum As Double
    Private SelectedClass As Integer
    Private SelectedColor As Drawing.Color
    Private IsClassified As Boolean

End Class
