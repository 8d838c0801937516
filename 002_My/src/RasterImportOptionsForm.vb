' Holds a raster import's settings as private fields: the source and output paths, four extent
' bounds, the cell size, band and no-data choices, grid dimensions and start offsets, plus
' overwrite and cancel flags.
Imports MapWinGIS
Imports OSGeo.GDAL

Public Class RasterImportOptionsForm

    Private rasterPath As String
    Private minX As Double
    Private minY As Double
    Private maxX As Double
    Private maxY As Double
    Private cellSize As Double
    Private noDataValue As Double
    Private bandIndex As Integer
    ''' <summary>
    ''' Keeps whether no-data applies apart from noDataValue itself.
    ''' </summary>
    Private useNoData As Boolean
    Private columnCount As Integer
    Private rowCount As Integer
    Private resampleGrid As Boolean
    Private startRow As Integer
    Private startColumn As Integer
    Private overwriteOutput As Boolean
    Private outputPath As String
    Private cancelRequested As Boolean

End Class
