Imports System.Net
Imports System.Text

Public Class STEDownloader
    Private ReadOnly DownloadPageLink As String = My.Settings.DownloadPageLink
    Private ReadOnly DownloadLink As String = My.Settings.DownloadLink
    Dim STEVersion As String = "Unknown"
    Dim STEReleaseDate As String = "Unknown"
    Dim FileName As String
    Dim MyDownloader As Downloader
    ''' <summary>
    ''' Byte count and stopwatch time at the previous speed sample, used as the start of the next
    ''' sampling window.
    ''' </summary>
    Dim LastBytesRecieved As Long = 0
    Dim LastTimeMilliseconds As Long
    ''' <summary>
    ''' Counts progress reports so that speed is recomputed only on every 100th one.
    ''' </summary>
    Dim RPCounter As Integer
    Dim DLSpeed As Double = 0
    Dim STW As Stopwatch = New Stopwatch

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CenterToScreen()
        Me.InitWorker.RunWorkerAsync()
        Me.Focus()
    End Sub

    Private Sub InitWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles InitWorker.DoWork
        Dim STE_Major As Integer
        Dim STE_Minor As Integer
        Dim STE_Build As Integer
        Dim STE_MinorRevision As Integer
        Dim STE_IsBeta As Boolean
        Dim STE_Release_Date As String
        If CheckInternetConnection() Then
            FileName = ""
            Dim TempWebClient As New System.Net.WebClient()
            Dim TempString As String = TempWebClient.DownloadString(My.Settings.VersionFileLink)
            TempWebClient.Dispose()
            ' The file is read as alternating lines, a key line followed by its value line.
            Dim Temp10Strings() As String = TempString.Split(CChar(vbLf))
            If Temp10Strings.Length > 0 Then
                STE_IsBeta = True
                STE_Release_Date = ""
                Dim i As Integer = 0
                ' On a known key, i first steps onto the value line, then the shared increment
                ' below moves past it, so each pair costs two steps and unknown lines cost one.
                ' Keys that never appear keep their defaults: 0 for the numbers, True for beta and
                ' an empty date. For example, the lines Major, 2, Minor, 1, Build, 0, IsItBeta,
                ' False yield "v2.1.0".
                Do While i < Temp10Strings.Length
                    Select Case Temp10Strings(i)
                        Case "Major"
                            i = i + 1
                            STE_Major = CInt(Temp10Strings(i))
                        Case "Minor"
                            i = i + 1
                            STE_Minor = CInt(Temp10Strings(i))
                        Case "Build"
                            i = i + 1
                            STE_Build = CInt(Temp10Strings(i))
                        Case "MinorRevision"
                            i = i + 1
                            STE_MinorRevision = CInt(Temp10Strings(i))
                        Case "IsItBeta"
                            i = i + 1
                            STE_IsBeta = CBool(Temp10Strings(i))
                        Case "Release Date"
                            i = i + 1
                            STE_Release_Date = Temp10Strings(i)
                    End Select
                    i = i + 1
                Loop
                STEVersion = "v" & STEVersionToString(STE_Major, STE_Minor, STE_Build, STE_MinorRevision, STE_IsBeta)
                STEReleaseDate = "Released: " & STE_Release_Date
                ' Spaces are stripped so "v2.1.0 Beta" becomes STEInstallerv2.1.0Beta.exe in the
                ' application directory.
                FileName = My.Application.Info.DirectoryPath & "/STEInstaller" & STEVersion.Replace(" ", "") & ".exe"
            Else
                MsgBox("Unable to connect to STE servers. Please check your internet connection.", MsgBoxStyle.Critical)
            End If
        Else
            MsgBox("Unable to connect to STE servers. An active internet connection is required to download STE. Please check your internet connection and try again.", MsgBoxStyle.Critical)
        End If
    End Sub

    Public Function STEVersionToString(Major As Integer, Minor As Integer, Build As Integer, MinorRevision As Integer, IsItBeta As Boolean) As String
        Dim Str As New StringBuilder
        Str.Append(Major)
        Str.Append(".")
        Str.Append(Minor)
        Str.Append(".")
        Str.Append(Build)
        If MinorRevision > 0 Then
            Str.Append(".")
            Str.Append(MinorRevision)
        End If
        If IsItBeta = True Then
            Str.Append(" Beta")
        End If
        Return Str.ToString
    End Function

    Private Sub BackgroundWorker1_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        MyDownloader = New Downloader(DownloadLink, FileName, Me.BackgroundWorker1, True)
        MyDownloader.DownloadFile()
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
        RPCounter += 1
        If RPCounter Mod 100 = 0 Then
            ' Speed in MB/s over the window since the last sample: the byte delta divided by
            ' 1048576, over the elapsed milliseconds divided by 1000. For example, 5242880 bytes
            ' in 2000 ms gives 5 / 2 = 2.5.
            DLSpeed = Math.Round((((MyDownloader.BytesRecieved - LastBytesRecieved) / 1024.0F / 1024.0F) / ((STW.ElapsedMilliseconds - LastTimeMilliseconds) / 1000)), 2)
            LastBytesRecieved = MyDownloader.BytesRecieved
            LastTimeMilliseconds = STW.ElapsedMilliseconds
        End If
        ' DLSpeed stays 0 until the 100th report, so the label shows 0 MB/s early in the download.
        Label1.Text = Math.Round(MyDownloader.BytesRecieved / 1024.0F / 1024.0F, 2) & " of " & Math.Round(MyDownloader.TotalBytesToReceive / 1024.0F / 1024.0F, 2) & " MB ( " & DLSpeed & " MB/s )"
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        ' Every branch falls through to End, which closes the application. The installer is
        ' started only when there is no cancellation, no worker error, no FDW_Err and the file
        ' exists.
        If (e.Cancelled = True) Then
            MsgBox("Operation Canceled.", MsgBoxStyle.Critical)
        ElseIf (e.Error IsNot Nothing) Then
            MsgBox(e.Error.Message, MsgBoxStyle.Critical)
        Else
            If (MyDownloader.FDW_Err) Or Not My.Computer.FileSystem.FileExists(FileName) Then
                If MyDownloader.FDW_Err Then
                    MsgBox(MyDownloader.FDW_MSG, MsgBoxStyle.Critical)
                Else
                    MsgBox("File not found!", MsgBoxStyle.Critical)
                End If
            Else
                System.Diagnostics.Process.Start(FileName)
            End If
        End If
        End
    End Sub

    ''' <summary>
    ''' Returns True only when the text returned from CheckInternetLink converts to True. Any
    ''' exception, whether from the request or from the conversion, leaves the result False.
    ''' </summary>
    Public Function CheckInternetConnection() As Boolean
        Dim result As Boolean = False
        Try
            Dim wc As New System.Net.WebClient()
            result = CBool(wc.DownloadString(My.Settings.CheckInternetLink))
        Catch
        End Try
        Return result
    End Function

    ''' <summary>
    ''' UseShellExecute lets the shell open the link with its default handler.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim sInfo As New ProcessStartInfo(DownloadPageLink) With {
            .UseShellExecute = True
        }
        Process.Start(sInfo)
    End Sub

    Private Sub InitWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles InitWorker.RunWorkerCompleted
        ' A non-empty FileName means the version file was parsed. The speed sampling state is
        ' reset and the stopwatch started before the download, so the first sample measures from
        ' the start.
        If FileName <> "" Then
            Version.Text = STEVersion
            Label2.Text = STEReleaseDate
            LastBytesRecieved = 0
            LastTimeMilliseconds = 0
            RPCounter = 0
            DLSpeed = 0
            STW.Start()
            BackgroundWorker1.RunWorkerAsync()
        Else
            ' Without version data the user is sent to the download page instead, and the
            ' application exits.
            Dim sInfo As New ProcessStartInfo(DownloadPageLink) With {
            .UseShellExecute = True
            }
            Process.Start(sInfo)
            End
        End If
    End Sub
End Class
