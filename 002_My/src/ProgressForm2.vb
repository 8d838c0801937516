Imports WELVATRO
Imports MapWinGIS
''' <summary>
''' Only loadMode is public; every other field here stays private to this form.
''' </summary>
Public Class ProgressForm2
    Public loadMode As Integer  '0 means that the program need to load the arc gis data to refrence to the actual table

    Dim shapeDocument As ShapeDocument
    Dim renderSettings As RenderSettings
    Dim minValue As Double
    Dim maxValue As Double
    Dim inputPath As String

    Dim isRunning As Boolean
    Dim isCancelled As Boolean
    Dim outputPath As String

End Class
