' Stand-in for the STE web servers that 003_STEDownloader calls (connection check, version file, installer download):
' serves the files of a folder over HTTP on 127.0.0.1, so the downloader window can run against this machine.
' The folder site/ holds CheckInternet.txt (the connection check, reads True), STE.up (the version file) and STEInstaller.exe.
' Usage: DownloadServer.exe <folder> <port>
Imports System.IO
Imports System.Net
Imports System.Threading

Public Module Program

    Sub Main(args As String())
        Start(args(0), CInt(args(1)))
        Console.WriteLine("Serving " & Path.GetFullPath(args(0)) & " on http://127.0.0.1:" & args(1) & "/ (Ctrl+C stops)")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>Starts serving the files of folder on http://127.0.0.1:port/ and returns the running listener.</summary>
    Public Function Start(folder As String, port As Integer) As HttpListener
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim worker As New Thread(Sub() Serve(listener, folder)) With {.IsBackground = True}
        worker.Start()
        Return listener
    End Function

    Private Sub Serve(listener As HttpListener, folder As String)
        Do While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Exit Do
            End Try
            Dim file As String = Path.Combine(folder, Path.GetFileName(context.Request.Url.LocalPath))
            Try
                If System.IO.File.Exists(file) Then
                    Dim bytes As Byte() = System.IO.File.ReadAllBytes(file)
                    context.Response.ContentLength64 = bytes.Length
                    context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                Else
                    context.Response.StatusCode = 404
                End If
                context.Response.Close()
            Catch ex As Exception
                Console.WriteLine(ex.Message)
            End Try
        Loop
    End Sub

End Module
