''' <summary>
''' Geometry of a new shapefile layer; the value is the shapefile type number.
''' </summary>
Public Enum eShapefileType As Integer
    Polygon = 5
End Enum
