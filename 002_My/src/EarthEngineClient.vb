' Holds the process-wide shared state for calls to the Earth Engine REST endpoint in BaseUrl: a
' cached access token with its expiry and a semaphore around it, the OAuth client credentials and
' refresh token, the chosen project's name and id, one JSON serializer and one HttpClient.
Imports System.Globalization
Imports System.Net.Http
Imports System.Threading
Imports System.Web.Script.Serialization

Public NotInheritable Class EarthEngineClient
    Public Const BaseUrl As String = "https://earthengine.googleapis.com/v1/"
    ''' <summary>
    ''' The two scopes are separated by a single space, which is the form OAuth expects for a scope
    ''' list.
    ''' </summary>
    Private Const OAuthScopes As String = "https://www.googleapis.com/auth/earthengine https://www.googleapis.com/auth/cloud-platform"
    Private Shared ReadOnly Serializer As JavaScriptSerializer
    Private Shared ReadOnly TokenLock As SemaphoreSlim
    Private Shared ReadOnly Invariant As CultureInfo
    Private Shared cachedToken As String
    Private Shared tokenExpiry As Date
    Private Shared clientId As String
    Private Shared clientSecret As String
    Private Shared refreshToken As String
    Private Shared savedProjectName As String
    Private Shared savedProjectId As String
    Private Shared lastRefresh As Date
    Private Shared initialized As Boolean
    Private Shared ReadOnly Entropy() As Byte
    Private Shared httpClient As HttpClient
End Class
