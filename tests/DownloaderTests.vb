Imports System.ComponentModel
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Public Class DownloaderTests
    <Fact>
    Public Sub DownloadFileSavesTheServedFileAndReportsProgressTo100()
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        ' An upper bound of 200000 gives 200001 bytes. The fixed seed makes the content the same
        ' on every run.
        Dim bytes(200000) As Byte
        Call New Random(1).NextBytes(bytes)
        File.WriteAllBytes(Path.Combine(folder, "STEInstaller.exe"), bytes)
        ' Binding to port 0 lets the system pick a free port, which is read and then released so
        ' the server can take it.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim server As HttpListener = DownloadServer.Program.Start(folder, port)
        Dim worker As New BackgroundWorker With {.WorkerReportsProgress = True}
        Dim percent As Integer = -1
        AddHandler worker.ProgressChanged, Sub(s, e) percent = e.ProgressPercentage
        Dim target As String = Path.Combine(folder, "saved.exe")
        Dim dl As New Downloader("http://127.0.0.1:" & port & "/STEInstaller.exe", target, worker, True)
        dl.DownloadFile()
        server.Stop()
        ' FDW_MSG is shown as the failure text if FDW_Err is set.
        Assert.False(dl.FDW_Err, dl.FDW_MSG)
        Assert.Equal(bytes, File.ReadAllBytes(target))
        ' Progress must reach 100, and TotalBytesToReceive must equal the file's length.
        Assert.Equal(100, percent)
        Assert.Equal(CLng(bytes.Length), dl.TotalBytesToReceive)
        Directory.Delete(folder, True)
    End Sub
End Class
