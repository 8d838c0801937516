' Declares only private fields: two strings, a Boolean and a SharedState4.ProcessingState. Until
' they are assigned, the strings are Nothing and the Boolean is False.
Imports System.IO.Directory
Imports MapWinGIS
Imports OSGeo.GDAL
Imports OSGeo.OSR
Imports MathNet.Numerics
Imports MathNet.Numerics.Statistics
Imports MathNet.Numerics.LinearAlgebra.Factorization


Public Class MainForm2
    Private demFile As String
    Private seaPoints As SharedState4.ProcessingState
    Private epsgCode As String
    Private thresholdFlag As Boolean
End Class
