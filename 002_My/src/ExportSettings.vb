' Describes one export: the tile service to draw from, naming, pixel size, format, string-keyed
' options and a latitude/longitude box. Each instance also keeps its own access token and expiry
' behind its own semaphore, plus a map id, tile grid and status message.
Imports System.Globalization
Imports System.Threading

Public NotInheritable Class ExportSettings
    Public ImageSource As TileServiceType
    Public Name As String
    Public Description As String
    Public FilePrefix As String
    Public Width As Integer
    Public Height As Integer
    Public Format As String
    Public ReadOnly Options As Dictionary(Of String, String)
    Public Enabled As Boolean
    Public MinLat As Double
    Public MaxLat As Double
    Public MinLon As Double
    Public MaxLon As Double
    Private accessToken As String
    Private tokenExpiry As Date
    Private ReadOnly tokenLock As SemaphoreSlim
    Private mapId As String
    Private Shared ReadOnly Invariant As CultureInfo
    Private tileGrid As GeoTileGrid
    Private statusMessage As String
    ''' <summary>
    ''' Allows leading and trailing white space and a leading sign, but no thousands separators or
    ''' decimal point.
    ''' </summary>
    Private Const IntegerStyle As NumberStyles = NumberStyles.Integer
End Class
