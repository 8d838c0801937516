''' <summary>
''' Holds private per-instance state only, with no methods: Double scalars and arrays, Object
''' arrays, Integer counters and indices, a RiverModelSettings reference and a Boolean flag, each
''' starting at zero, Nothing or False until assigned.
''' </summary>
Public Class MeasurementForm
    Dim baseDepth As Double
    Dim initialVelocities As Object()
    Dim velocities As Object()
    Dim velocityValues As Double()
    Dim velocityIntegral As Double
    Dim topWidthIndex As Integer
    Dim depthValues As Double()
    Dim channelAreas As Double()
    Dim hydraulicRadii As Double()
    Dim flowRate As Double
    Dim widthValues As Double()
    Dim maxDepth As Double
    Dim sampleCount As Integer
    Dim pointIndex As Integer
    Dim settings As RiverModelSettings
    Dim iterationCount As Integer
    Dim firstCoefficient As Double
    Dim secondCoefficient As Double
    Dim isRunning As Boolean
    Dim rowIndex As Integer
    Dim savedDepth As Double
    Dim savedVelocity As Double
    Dim savedRate As Double
End Class
