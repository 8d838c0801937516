Imports System.ComponentModel

''' <summary>
''' Runs one HTTP download on the caller's thread and reports progress through the supplied
''' BackgroundWorker. Callers read the outcome afterwards from the completion flag and the status
''' message.
''' </summary>
Public Class Downloader
    ''' <summary>
    ''' Declared WithEvents so its events can be bound with Handles clauses.
    ''' </summary>
    Private WithEvents FileDownloader As Net.WebClient

    Private _remotePath As String
    Private _localPath As String

    ''' <summary>
    ''' DownloadFile sets this to the bytes already counted plus the response's ContentLength, so on
    ''' a resumed download it covers the whole file.
    ''' </summary>
    Public _totalBytes As Long

    Public _isComplete As Boolean

    Public _statusMessage As String

    Private _worker As BackgroundWorker

    Private _resumeEnabled As Boolean

    Public _allowResume As Boolean

    Public _isCancelled As Boolean

    Private _bytesReceived As Long

    Public Sub New(url As String, path As String, worker As BackgroundWorker, [resume] As Boolean)
        _remotePath = url
        _localPath = path
        _worker = worker
        _allowResume = [resume]
    End Sub

    Public ReadOnly Property BytesRecieved As Long
        Get
            Return _bytesReceived
        End Get
    End Property

    Public ReadOnly Property TotalBytesToReceive As Long
        Get
            Return _totalBytes
        End Get
    End Property

    ''' <summary>
    ''' DownloadFile clears the message at its start, so this reflects only the latest call. It is
    ''' true after any caught error except an unsatisfiable range.
    ''' </summary>
    Public ReadOnly Property FDW_Err As Boolean
        Get
            Return _statusMessage <> ""
        End Get
    End Property

    Public ReadOnly Property FDW_MSG As String
        Get
            Return _statusMessage
        End Get
    End Property

    ''' <summary>
    ''' Downloads the remote file to the local path and returns when done, reporting progress (0-100) on the worker.
    ''' With resume allowed, a partly downloaded local file is continued where the server supports ranges.
    ''' </summary>
    Public Sub DownloadFile()
        Dim offset As Long = 0
        ' The existing file length becomes the offset to request from; for example, a 4,000-byte
        ' partial file asks for bytes 4000 onward.
        If _allowResume AndAlso IO.File.Exists(_localPath) Then offset = New IO.FileInfo(_localPath).Length
        _statusMessage = ""
        Try
            Dim request As Net.HttpWebRequest = CType(Net.WebRequest.Create(_remotePath), Net.HttpWebRequest)
            If offset > 0 Then request.AddRange(offset)
            Using response As Net.HttpWebResponse = CType(request.GetResponse(), Net.HttpWebResponse)
                ' Only a 206 reply counts as a resume. Any other status counts from zero and
                ' recreates the file with FileMode.Create instead of appending.
                _resumeEnabled = response.StatusCode = Net.HttpStatusCode.PartialContent
                _bytesReceived = If(_resumeEnabled, offset, 0)
                _totalBytes = _bytesReceived + response.ContentLength
                Using input As IO.Stream = response.GetResponseStream(), output As New IO.FileStream(_localPath, If(_resumeEnabled, IO.FileMode.Append, IO.FileMode.Create))
                    Dim buffer(8191) As Byte
                    Dim count As Integer = input.Read(buffer, 0, buffer.Length)
                    Do While count > 0
                        output.Write(buffer, 0, count)
                        _bytesReceived += count
                        ' The percentage uses Long integer division; for example, 4,096 of 10,000
                        ' bytes reports 40. A non-positive total reports 0, which avoids dividing
                        ' by zero.
                        _worker.ReportProgress(If(_totalBytes > 0, CInt(_bytesReceived * 100 \ _totalBytes), 0))
                        count = input.Read(buffer, 0, buffer.Length)
                    Loop
                End Using
            End Using
            _isComplete = True
        Catch ex As Net.WebException When offset > 0 AndAlso TypeOf ex.Response Is Net.HttpWebResponse AndAlso CType(ex.Response, Net.HttpWebResponse).StatusCode = Net.HttpStatusCode.RequestedRangeNotSatisfiable
            _isComplete = True
        Catch ex As Exception
            _statusMessage = ex.Message
        End Try
    End Sub

End Class
