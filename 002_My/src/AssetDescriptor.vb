''' <summary>
''' A plain record of public fields with no behaviour that describes one asset: its identity and
''' type, sources, units, geometry mode, resolution, projection, format, and shape, band-name and
''' label arrays.
''' </summary>
Public NotInheritable Class AssetDescriptor
    Public Id As String
    Public [Type] As String
    Public AssetName As String
    Public Sources() As String
    Public Units As String
    Public Geometry As TimeSeriesMode
    Public Resolution As Double
    Public Projection As String
    Public Summary As String
    Public Format As String
    Public Shape() As Integer
    Public BandNames() As String
    Public Labels() As String
End Class
