Imports FluentFTP
Imports MapWinGIS
Imports MaxRev.Gdal.Core
Imports OSGeo.GDAL
Imports OSGeo.OGR
Imports OSGeo.OSR
''' <summary>
''' Fields are form-level, so their values persist across event handlers for the form's lifetime.
''' </summary>
Public Class MercatorReprojectForm

    Const EarthRadius As Double = 6378137.0 ' WGS 84 semi-major axis constant in meters
    ''' <summary>
    ''' 85.05112878 is the latitude where Web Mercator y reaches ±π·R, which makes the map square;
    ''' toward the poles y grows without bound.
    ''' </summary>
    Const MinLatitude As Double = -85.05112878 ' Web Mercator minimum latitude (in degrees)
    Const MaxLatitude As Double = 85.05112878 ' Web Mercator maximum latitude (in degrees)
    ''' <summary>
    ''' Longitudes of ±180 give x = ±π·6378137 ≈ ±20037508.34 m, the same extent that y has at the
    ''' latitude limits.
    ''' </summary>
    Const MinLongitude As Double = -180 ' Web Mercator minimum longitude (in degrees)
    Const MaxLongitude As Double = 180 ' Web Mercator maximum longitude (in degrees)
    Dim cellSize As Double
    'Global variable to store the shapfile grid to clip
    Dim gridShapefile As MapWinGIS.Shapefile
    'Global variables to store the selected within index
    Dim selectedIndex As Integer
    'Global variables to store the shapfile grid fields
    Dim gridFields() As String
    'Global variables to store the selected shapfile grid field type
    Dim isNumericField As Boolean
    'Global variables to store the selected field
    Dim selectedField As String
    'Global variables to store the selected conditional operator
    Dim selectedOperator As String
    Dim conditionFlag As Boolean
    Dim selectionFlag As Boolean

    'Outpufile path
    Dim outputPath As String
    Dim useTargetCrs As Boolean
    'Check if the listed datasets should be deleted
    Dim deleteDatasets As Boolean
    'The temporary path to store the temporary products if they will be deleted.
    Dim temporaryPath As String
    ' Tile tracking variables
    Dim currentTile As Integer
    Dim currentTileName As String
    'total number of tiles in selected polygons
    Dim totalTiles As Integer

    'Variables used to determine which tile belongs to which polygon
    Dim minTileX As Integer
    Dim maxTileX As Integer
    Dim minTileY As Integer
    Dim maxTileY As Integer
    Dim tileX As Integer
    Dim tileY As Integer
    Dim polygonCount As Integer
    Dim polygonIndex As Integer
    Dim tileCount As Integer
    Dim tileIndex As Integer
End Class
