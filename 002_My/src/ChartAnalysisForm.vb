''' <summary>
''' Holds private chart state: three-level jagged data, a value array, a count, a factor and a
''' caption.
''' </summary>
Public Class ChartAnalysisForm
    ''' <summary>
    ''' Jagged at every level, so each inner array can differ in length.
    ''' </summary>
    Private _dataSets As Double()()()
    Private _values As Double()
    Private _count As Integer
    Private _factor As Double
    Private _caption As String
End Class
