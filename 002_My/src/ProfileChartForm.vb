' Holds the state of one part of a partial form: a MapWinGIS shapefile and shape, arrays of result
' values, axis bounds, three cancellation sources and a nested sample type of distance and
' elevation.
Imports System.ComponentModel
Imports MapWinGIS
Imports System.Threading
Imports System.Drawing.Imaging

Partial Public Class ProfileChartForm

    Private profileShapefile As MapWinGIS.Shapefile
    Private profileShape As MapWinGIS.Shape
    Private propertyItems As List(Of PropertyItem)
    Private currentModel As ModelData
    Private flowResults As FlowResult()
    ''' <summary>
    ''' Each operation has its own token source, so cancelling one of them leaves the other two
    ''' running.
    ''' </summary>
    Private loadCancellation As CancellationTokenSource
    Private selectedTimeIndex As Integer
    Private distances As Double()
    Private profileLength As Double
    Private isLoading As Boolean
    Private isDirty As Boolean
    Private selectedLayerIndex As Integer
    ''' <summary>
    ''' ReadOnly only fixes the reference to the set; its members can still be added and removed
    ''' freely.
    ''' </summary>
    Private ReadOnly hiddenSeries As HashSet(Of Integer)
    Private pointerVisible As Boolean
    Private startSample As ProfileSample
    Private endSample As ProfileSample
    Private minSample As ProfileSample
    Private maxSample As ProfileSample
    Private exportCancellation As CancellationTokenSource
    Private isAnimating As Boolean
    Private animationStep As Integer
    Private xMinimum As Double
    Private xMaximum As Double
    Private yMinimum As Double
    Private yMaximum As Double
    Private sampleCount As Integer
    Private xValues As Double()
    Private yValues As Double()
    Private currentShapeIndex As Integer
    Private followMap As Boolean
    Private valueField As String
    Private maxValues As Double()
    Private interpolatedX As Double()
    Private interpolatedY As Double()
    ''' <summary>
    ''' Jagged array, so each inner array can have its own length.
    ''' </summary>
    Private allTimeValues As Double()()
    Private refreshCancellation As CancellationTokenSource

    ''' <summary>
    ''' Private nesting limits this type to code inside ProfileChartForm.
    ''' </summary>
    Private Class ProfileSample
        Public Distance As Double
        Public Elevation As Double

        Public ReadOnly Property IsVisible As Boolean
    End Class

End Class
