' Declares only private state: names, a layer index, a MapWinGIS Shapefile and a flag.
Imports MapWinGIS

Public Class ShapeLoadDialog
    Dim map_name As String

    Dim filename As String

    Dim shpfile As MapWinGIS.Shapefile
    Dim finalname As String
    Dim layer As Integer

    Dim fieldname As String

    Dim simulation_generate As Boolean

End Class
