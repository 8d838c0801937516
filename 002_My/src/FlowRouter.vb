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

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each item In disposables
            item.Dispose()
        Next
        disposables.Clear()
    End Sub
End Class
