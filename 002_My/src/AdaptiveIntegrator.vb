Partial Public Class AdaptiveIntegrator
    Inherits Integrator
    Implements IBoundsCheck

    Public Const Epsilon As Double = 0.000001
    ''' <summary>
    ''' StepFloor repeats the base MinStep value of 0.001 as a separate constant, so changing one
    ''' leaves the other unchanged.
    ''' </summary>
    Public Const StepFloor As Double = 0.001
    Public Const Order As Double = 2.0
    Public Const Exponent As Double = 3.0
    Private ReadOnly workStates As WorkState()
    Private currentStepState As StepState
    ''' <summary>
    ''' If these factors scale the step, a step of 0.01 becomes 0.015 after growth and 0.002 after
    ''' shrinking.
    ''' </summary>
    Public Const Growth As Double = 1.5
    Public Const Shrink As Double = 0.2
    Private lastTime As Double
    Private lastStep As Double
    Private errorEstimate As Double
    Private previousError As Double

    ''' <summary>
    ''' Inside where the point converts within the integrator's bounds.
    ''' </summary>
    Public Function IsInside(x As Double, y As Double) As Boolean Implements IBoundsCheck.IsInside
        Dim u, v As Double
        Return TryConvert(x, y, u, v)
    End Function

    ''' <summary>
    ''' Inside when all four corners of the box are.
    ''' </summary>
    Public Function IsInsideBox(x1 As Double, y1 As Double, x2 As Double, y2 As Double) As Boolean Implements IBoundsCheck.IsInsideBox
        Return IsInside(x1, y1) AndAlso IsInside(x2, y1) AndAlso IsInside(x1, y2) AndAlso IsInside(x2, y2)
    End Function

    Private Class StepState
        Public Indices As Integer()
        Public Times As Double()
        Public Values As Double()
        Public Derivatives As Double()
        Public Steps As TerrainStatistics()
    End Class

    Private Class WorkState
        Public Xs As Double()
        Public Ys As Double()
        Public Zs As Double()
        Public Deltas As Double()
        Public Errors As Double()
        Public Scales As Double()
        Public Dt As Double
        Public Tmin As Double
        Public Tmax As Double
        Public Norm As Double
        Public Factor As Double
        Public Ratio As Double
        Public Gain As Double
        Public Control As SectionExporter.SectionGeometry
        Public Converged As Boolean
        Public K1 As Double()
        Public K2 As Double()
        Public K3 As Double()
        Public K4 As Double()
        Public K5 As Double()
        Public K6 As Double()
        Public H As Double
        Public Hmin As Double
        Public Hmax As Double
        Public Fac As Double
        Public Beta As Double
        Public Gamma As Double
        Public Theta As Double
        Public Sigma As Double
    End Class

End Class
