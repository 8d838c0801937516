' Declares this form's fields: a Boolean flag plus a MapWinGIS shape and shapefile.
Imports WinFormAnimation


Partial Public Class ShapefileProcessForm
    Private PointsLayer As Boolean
    Private Test As MapWinGIS.Shape
    Private shpfile As MapWinGIS.Shapefile
End Class
