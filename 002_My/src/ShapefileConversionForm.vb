' Holds a shapefile-to-raster conversion's state as private fields: the source Shapefile and
' current Shape, cell size, pixel type, no-data and burn values, field name, and flags.
Imports MapWinGIS
Imports Microsoft.Win32
Imports OSGeo.GDAL

Public Class ShapefileConversionForm

    Private processing As Boolean
    Private outputPath As String
    Private inputShapefile As Shapefile
    Private currentShape As Shape
    Private cellWidth As Double
    Private cellHeight As Double
    ''' <summary>
    ''' Uses GDAL's DataType enumeration, imported from OSGeo.GDAL.
    ''' </summary>
    Private rasterDataType As DataType
    Private noDataValue As Double
    Private burnValue As Double
    Private fieldName As String
    Private overwriteOutput As Boolean
    Private cancelRequested As Boolean

End Class
