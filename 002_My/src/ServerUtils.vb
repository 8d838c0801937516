' Module-level state for proxying tile requests under a local host name: a URL pattern, one shared
' HttpClient, sets of permitted and category query parameters, and a limit of 50 entries.
Imports System.Net.Http
Imports System.Text.RegularExpressions

Public Module ServerUtils

    Public Const LocalHostName As String = "stegis-gee.local"
    Private ReadOnly UrlPattern As Regex
    Private proxyClient As HttpClient
    Private ReadOnly AllowedParams As HashSet(Of String)
    Private ReadOnly CategoryParams As HashSet(Of String)
    Private Const MaxEntries As Integer = 50

    ''' <summary>
    ''' Keeps a response's status code, content type, ETag and raw body bytes together.
    ''' </summary>
    Public Class TileData
        Public StatusCode As Integer
        Public ContentType As String
        Public ETag As String
        Public Data() As Byte
    End Class

    ''' <summary>
    ''' Pairs a target URL with the authorization header and project id to send with it.
    ''' </summary>
    Public Class ProxyTarget
        Public Url As String
        Public AuthHeader As String
        Public ProjectId As String
    End Class

End Module
