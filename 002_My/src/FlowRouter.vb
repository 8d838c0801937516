Partial Public Class FlowRouter
    Implements IPointConverter, IDisposable, IValueBlender

    ''' <summary>
    ''' All fields are ReadOnly, so the delegates and settings cannot be swapped after construction.
    ''' </summary>
    Private ReadOnly surfaceFunction As Func(Of Double, Double, Double)
    Private ReadOnly depthFunction As DepthFunction
    Private ReadOnly bedFunction As Func(Of Double, Double, Double)
    Private ReadOnly tolerance As Double
    Private ReadOnly velocityHandler As VelocityFieldHandler
    Private ReadOnly roughnessSource As RoughnessSource
    Private ReadOnly blendFunction As Func(Of Double, Double, Double)
    ''' <summary>
    ''' The reference is fixed, but the list contents can still change.
    ''' </summary>
    Private ReadOnly disposables As List(Of IDisposable)
    Private ReadOnly stepLength As Double

    ''' <summary>
    ''' Gives the water surface and the bed level at (x, y); False where the point is dry, the
    ''' surface lying no more than the tolerance above the bed.
    ''' </summary>
    Public Function TryConvert(x As Double, y As Double, ByRef resultX As Double, ByRef resultY As Double) As Boolean Implements IPointConverter.TryConvert
        resultX = surfaceFunction(x, y)
        resultY = bedFunction(x, y)
        Return resultX - resultY > tolerance
    End Function

    ''' <summary>
    ''' The blend of the water surface at both points.
    ''' </summary>
    Public Function Interpolate(x1 As Double, y1 As Double, x2 As Double, y2 As Double) As Double Implements IPointConverter.Interpolate
        Return Blend(surfaceFunction(x1, y1), surfaceFunction(x2, y2))
    End Function

    Public Function Blend(first As Double, second As Double) As Double Implements IValueBlender.Blend
        Return blendFunction(first, second)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each item In disposables
            item.Dispose()
        Next
        disposables.Clear()
    End Sub
End Class
