' Web Mercator constants plus the zoom level, resolution and raster headers of one tile grid.
Imports System.Globalization

Public NotInheritable Class GeoTileGrid
    Public Const HalfCircumference As Double = 20037508.342789244
    ''' <summary>
    ''' Equals HalfCircumference / 180 (π × 6378137 / 180), the metres per degree of longitude at
    ''' the equator.
    ''' </summary>
    Public Const MetersPerDegree As Double = 111319.49079327358
    Public ZoomLevel As Integer
    Public IsGeographic As Boolean
    Public Resolution As Double
    Public ReadOnly Headers As List(Of RasterHeader)
    Private tileIndex() As Integer
    Private Shared ReadOnly Invariant As CultureInfo
End Class
