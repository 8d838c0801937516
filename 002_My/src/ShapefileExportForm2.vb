''' <summary>
''' Exposes a public MapWinGIS shapefile and a public IncludeAttributes flag as open fields that
''' other code can set or read.
''' </summary>
Public Class ShapefileExportForm2
    Public ExportShapefile As MapWinGIS.Shapefile
    Public IncludeAttributes As Boolean
End Class
