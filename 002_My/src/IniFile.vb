Imports System.IO

''' <summary>
''' A plain text file of key=value lines. Read gives "" for a missing key or file; Write replaces the
''' key's line or appends one, creating the file when needed.
''' </summary>
Public Class IniFile
    Private ReadOnly _path As String

    Public Sub New(path As String)
        _path = path
    End Sub

    Public Function Read(key As String) As String
        If Not File.Exists(_path) Then Return ""
        For Each line As String In File.ReadAllLines(_path)
            If KeyOf(line) = key Then Return line.Substring(line.IndexOf("="c) + 1).Trim()
        Next
        Return ""
    End Function

    Public Sub Write(key As String, value As String)
        Dim lines As New List(Of String)
        If File.Exists(_path) Then lines.AddRange(File.ReadAllLines(_path))
        Dim index As Integer = lines.FindIndex(Function(line) KeyOf(line) = key)
        If index < 0 Then
            lines.Add(key & "=" & value)
        Else
            lines(index) = key & "=" & value
        End If
        File.WriteAllLines(_path, lines)
    End Sub

    Private Shared Function KeyOf(line As String) As String
        Dim index As Integer = line.IndexOf("="c)
        Return If(index < 0, Nothing, line.Substring(0, index).Trim())
    End Function
End Class
