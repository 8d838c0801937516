' Keeps form state as fields: a shapefile, a shape, a duplicate flag, and progress, timing, label
' and error-display values.
Imports MapWinGIS
Imports OSGeo.GDAL
Imports OSGeo.OGR

Public Class ShapefileProcessForm2
    ' Variables
    Dim total_duration As Double
    Dim current_value As Integer
    Dim form_label As String
    Dim error_display As Boolean

    Dim AGS_shapefile As Shapefile
    Dim newShape As Shape
    Dim AGS_duplicate_i As Boolean
End Class
