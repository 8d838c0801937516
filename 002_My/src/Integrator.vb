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

    Private Class SampleBuffer
        Public Xs As Single()
        Public Ys As Single()
        Public Weights As Single()
        Public [Step] As Double
    End Class

End Class
