''' <summary>
''' A raster tile with Single values over Width by Height cells, an origin, cell sizes and a no-data
''' value.
''' </summary>
Public Class RasterBlock
    Public Values As Single()
    Public Width As Integer
    Public Height As Integer
    Public OriginX As Double
    Public OriginY As Double
    Public CellWidth As Double
    Public CellHeight As Double
    Public NoDataValue As Double
End Class
