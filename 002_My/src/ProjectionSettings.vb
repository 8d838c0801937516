' Module-wide projection state: MapWinGIS source and target GeoProjections, zone, datum, origin,
' scale factors, and flags for reprojection and configuration.
Imports MapWinGIS

Friend Module ProjectionSettings
    Public ZoneIndex As Integer
    Public UseReprojection As Boolean
    Public ProjectionName As String
    Public SourceProjection As GeoProjection
    Public OriginX As Double
    Public OriginY As Double
    Public DatumName As String
    Public TargetProjection As GeoProjection
    Public ScaleX As Double
    Public ScaleY As Double
    Public IsConfigured As Boolean
End Module
