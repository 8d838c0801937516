''' <summary>
''' Form-level fields keep their values between event handler calls for the form's lifetime.
''' </summary>
Public Class TileDownloadForm2
    'Source dem
    Dim sourceDem As String
    'Elevation
    Dim elevation As Double
    'Min Elevation
    Dim minElevation As Double
    'Max elevation
    Dim maxElevation As Double
    'Informations about elevation (top, right to bottom)
    Dim elevationTop As Double
    Dim elevationRight As Double
    Dim elevationBottom As Double
    'Declare an array of doubles with three items per sub-array
    Dim firstCoordinates()() As Double
    'Declare an array of doubles with three items per sub-array
    Dim secondCoordinates()() As Double
    'Declare an array of doubles with three items per sub-array
    Dim thirdCoordinates()() As Double
    'Selected polygon
    Dim selectedPolygon As MapWinGIS.Shapefile
    Dim outputFlag As Boolean
    'Target crs of outpu
    Dim targetCrs As String
    ''' <summary>
    ''' Starts at 0 until assigned, and 0 is also a possible elevation value.
    ''' </summary>
    Dim noDataValue As Double
    'The temporary path to store the temporary products if they will be deleted.
    Dim temporaryPath As String
    Dim deleteTemporary As Boolean
End Class
