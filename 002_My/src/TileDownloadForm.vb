' Part of a partial class that holds what is needed to request elevation tiles from the Earth
' Engine REST API. It keeps a key-file path with a client email, private key and project id, the
' current access token, one shared HttpClient and a serializer, a busy flag and the last tile
' path.
Imports System.Globalization
Imports System.Net.Http
Imports System.Web.Script.Serialization

Partial Public Class TileDownloadForm
    Private Const ApiBaseUrl As String = "https://earthengine.googleapis.com/v1/"
    Private Const DemAssetId As String = "USGS/SRTMGL1_003"
    Private Const DemBand As String = "elevation"
    ''' <summary>
    ''' A separate copy of EarthEngineClient.OAuthScopes, so a change to one does not reach the
    ''' other.
    ''' </summary>
    Private Const OAuthScopes As String = "https://www.googleapis.com/auth/earthengine https://www.googleapis.com/auth/cloud-platform"
    Private Shared ReadOnly Http As HttpClient
    Private ReadOnly serializer As JavaScriptSerializer
    Private Shared ReadOnly Invariant As CultureInfo
    Private keyFilePath As String
    Private clientEmail As String
    Private privateKey As String
    Private projectId As String
    Private accessToken As String
    Private lastTilePath As String
    Private busy As Boolean
    Private Shared ReadOnly HelpLines() As String
End Class
