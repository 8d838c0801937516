' Declares only private instance fields: three strings, two string lists, an integer and three
' Boolean flags. Until they are assigned, the strings and lists are Nothing, the integer is 0 and
' the flags are False.
Imports System.IO.Directory
Imports MapWinGIS
Imports OSGeo.GDAL
Imports OSGeo.OSR
Imports MathNet.Numerics
Imports MathNet.Numerics.Statistics
Imports MathNet.Numerics.LinearAlgebra.Factorization


Public Class FileExportForm
    Dim imageFolder As String
    Dim targetCrsList As List(Of String)
    Dim targetEpsgCode As String
    Dim previousProgress As Integer
    Dim changeDatum As Boolean
    Dim applyRegionalParameters As Boolean
    Dim inputImagePaths As List(Of String)
    Dim tempDirectory As String
    Dim restoreCrs As Boolean
End Class
