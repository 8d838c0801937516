' Holds fifteen settings as module-level properties shared across the whole program: Option01,
' Option02, Option10, Option11 and Option15 are Double, the other ten are Integer, and each reads
' as zero until assigned.
Imports MathNet.Numerics
Imports System.Math

Module Options

    Public Property Option01 As Double
    Public Property Option02 As Double
    Public Property Option03 As Integer
    Public Property Option04 As Integer
    Public Property Option05 As Integer
    Public Property Option06 As Integer
    Public Property Option07 As Integer
    Public Property Option08 As Integer
    Public Property Option09 As Integer
    Public Property Option10 As Double
    Public Property Option11 As Double
    Public Property Option12 As Integer
    Public Property Option13 As Integer
    Public Property Option14 As Integer

    Public Property Option15 As Double

End Module
