' Holds state in a VB module, so each member has a single shared copy and needs no instance. The
' Public members are the record count, Scale and Tolerance, the class-index, coordinate, weight
' and residual arrays, and some means and sums. Because the module itself is Friend by default,
' any code in the project can reach them, while the remaining sums, extrema and results are
' Private to the module.
Imports System.Text

Module SharedState2
    ''' <summary>
    ''' Declared without New, so it stays Nothing until it is assigned.
    ''' </summary>
    Private ReportBuilder As StringBuilder
    Public RecordCount As Integer
    Public ClassIndexes() As Integer
    Public XValues() As Double
    Public YValues() As Double
    Public ZValues() As Double
    Public Weights() As Double
    Public Residuals() As Double
    Public MeanX As Double
    Public MeanY As Double
    Private MeanZ As Double
    Public SumX As Double
    Public SumY As Double
    Public SumXX As Double
    Private SumYY As Double
    Private SumXY As Double
    Private SumXZ As Double
    Private SumYZ As Double
    Private SumZ As Double
    Private SumZZ As Double
    Private SumW As Double
    Private Variance As Double
    Public Scale As Double
    Private RowCount As Integer
    Private ColumnCount As Integer
    Private Iteration As Integer
    Private MaxIterations As Integer
    Private SlopeX As Double
    Private SlopeY As Double
    Private Intercept As Double
    Private Determinant As Double
    Private RSquared As Double
    Private StdError As Double
    Private MinX As Double
    Private MaxX As Double
    Private MinY As Double
    Private MaxY As Double
    Private MinZ As Double
    Private MaxZ As Double
    Private RangeZ As Double

    Public Property Tolerance As Double
End Module
