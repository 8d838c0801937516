' Holds a folder scan's state: the chosen folder and pattern, scanning and cancel flags, and
' nested types for one file's details and a scan's settings and totals.
Imports System.ComponentModel
Imports Newtonsoft.Json

Public Class FolderScanForm
    ''' <summary>
    ''' Shared, so every instance of this form sees one value.
    ''' </summary>
    Private Shared lastFolderPath As String
    Private selectedFolder As String
    Private searchPattern As String
    Private isScanning As Boolean
    Private cancelRequested As Boolean
    Private currentState As ScanState

    Private Class FileEntry
        Public FilePath As String
        Public FileName As String
        Public Size As Long
        Public Modified As Date
    End Class

    Private Class ScanState
        Public RootPath As String
        Public Pattern As String
        Public Recursive As Boolean
        Public Cancelled As Boolean
        Public ItemCount As Integer
        Public BytesTotal As Long
        ''' <summary>
        ''' ReadOnly fixes only the list reference; entries can still be added or removed.
        ''' </summary>
        Public ReadOnly Matches As New List(Of String)
    End Class

End Class
