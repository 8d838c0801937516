''' <summary>
''' Holds form-level state only: a MapWinGIS shapefile array, a folder path and two flags.
''' </summary>
Public Class ShapefileLoaderForm

    Dim shapefiles() As MapWinGIS.Shapefile
    Dim folderPath As String
    Dim cancelRequested As Boolean
    Dim isProcessing As Boolean

End Class
