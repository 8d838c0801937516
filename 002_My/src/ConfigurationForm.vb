' Declares only form-level state: a ShapeDocument, two Double values, input and output paths, and
' a running flag.
Imports WELVATRO
Imports MapWinGIS
Imports System.IO.Compression
Public Class ConfigurationForm
    Dim shapeDocument As ShapeDocument
    Dim minValue As Double
    Dim maxValue As Double
    Dim inputPath As String
    Dim isRunning As Boolean

    Dim outputPath As String

End Class
