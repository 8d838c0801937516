' Keeps rasterizing settings as form fields: source shapefile, output path, cell size, nodata
' value, GDAL data type and band, plus progress and error-display state.
Imports MapWinGIS
Imports OSGeo.GDAL

Public Class GridConversionForm
    ' Variables
    Dim output_path As String
    Dim error_display As Boolean
    Dim cell_size As Double
    Dim source_shapefile As Shapefile
    Dim nodata_value As Double
    Dim form_label As String
    Dim total_duration As Double
    Dim output_data_type As DataType
    Dim band_number As Integer
    Dim current_value As Integer
End Class
