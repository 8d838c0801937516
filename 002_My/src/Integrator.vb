Partial Public Class Integrator
    Implements IPointConverter, IDisposable, IValueBlender

    ''' <summary>
    ''' Public constants are copied into calling assemblies at compile time, so those assemblies
    ''' need rebuilding if this value changes.
    ''' </summary>
    Public Const MinStep As Double = 0.001
    Public Tolerance As Double
    Private ReadOnly document As ShapeDocument
    Private ReadOnly lowerValues As Double()
    Private ReadOnly upperValues As Double()
    Private ReadOnly indices As Integer()
    Private buffer As SampleBuffer
    Private ReadOnly blend As Func(Of Double, Double, Double)
    Private subscription As IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        subscription?.Dispose()
        subscription = Nothing
    End Sub

    ''' <summary>
    ''' Converts a point to its place between the lower and upper bounds: 0 at the lower and 1 at
    ''' the upper bound of each axis. False when it lies outside by more than Tolerance.
    ''' </summary>
    Public Function TryConvert(x As Double, y As Double, ByRef resultX As Double, ByRef resultY As Double) As Boolean Implements IPointConverter.TryConvert
        resultX = (x - lowerValues(0)) / (upperValues(0) - lowerValues(0))
        resultY = (y - lowerValues(1)) / (upperValues(1) - lowerValues(1))
        Return resultX >= -Tolerance AndAlso resultX <= 1 + Tolerance AndAlso resultY >= -Tolerance AndAlso resultY <= 1 + Tolerance
    End Function

    ''' <summary>
    ''' The integral from (x1, y1) to (x2, y2): the step width times the blend of both values, the
    ''' trapezoid rule when blend averages.
    ''' </summary>
    Public Function Interpolate(x1 As Double, y1 As Double, x2 As Double, y2 As Double) As Double Implements IPointConverter.Interpolate
        Return (x2 - x1) * blend(y1, y2)
    End Function

    Public Function BlendValues(first As Double, second As Double) As Double Implements IValueBlender.Blend
        Return blend(first, second)
    End Function

    Private Class SampleBuffer
        Public Xs As Single()
        Public Ys As Single()
        Public Weights As Single()
        Public [Step] As Double
    End Class

End Class
