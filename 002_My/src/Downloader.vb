Imports System.ComponentModel

Public Class Downloader
    ''' <summary>
    ''' Declared WithEvents so its events can be bound with Handles clauses.
    ''' </summary>
    Private WithEvents FileDownloader As Net.WebClient

    Private _remotePath As String
    Private _localPath As String

    Public _totalBytes As Long

    Public _isComplete As Boolean

    Public _statusMessage As String

    Private _worker As BackgroundWorker

    Private _resumeEnabled As Boolean

    Public _allowResume As Boolean

    Public _isCancelled As Boolean

End Class
