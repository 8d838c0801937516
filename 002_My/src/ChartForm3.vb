' Adds a flag, a string and two doubles as ChartForm3 fields.
Imports MathNet.Numerics.Optimization

Partial Public Class ChartForm3

    Dim imgname As Boolean
    Dim critico As String
    Dim critco As Double
    Dim pl As Double

End Class
