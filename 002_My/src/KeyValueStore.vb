' Parses key=value lines into an ordered list of pairs, trimming both sides and skipping lines
' whose key is empty, then reads or writes values by key through the default indexer; Name is read
' from the key "Key" once parsing ends.
Imports System.Globalization

Public Class KeyValueStore
    Private Shared ReadOnly EnglishCulture As CultureInfo = CultureInfo.GetCultureInfo("en")
    Public Name As String
    Public ReadOnly Pairs As New List(Of KeyValuePair(Of String, String))

    Public Sub New(lines As String())
        For Each token As String In lines
            Dim parts() As String = token.Split("="c)
            ' A line with no '=' or with more than one fails, e.g. "a=b=c" splits into three parts
            ' and throws; an empty line splits into one part and throws too.
            If parts.Length <> 2 Then
                Throw New ShapeFileCorruptedException("Invalid input line in Theme file: " & token)
            End If
            Dim key As String = parts(0).Trim()
            If key = "" Then Continue For
            Dim value As String = parts(1).Trim()
            Pairs.Add(New KeyValuePair(Of String, String)(key, value))
        Next

        Name = Me("Key")
    End Sub

    Default Public Property Item(key As String) As String
        Get
            Dim result As String = Nothing
            For Each pair In Pairs
                ' The loop does not stop at a match, so with duplicate keys the last value wins,
                ' and a missing key gives Nothing.
                If pair.Key = key Then
                    result = pair.Value
                End If
            Next
            Return result
        End Get
        Set(value As String)
            Dim found As Boolean = False
            For i As Integer = 0 To Pairs.Count - 1
                ' Every pair with a matching key is replaced at its own position; a new pair is
                ' appended only when none matched.
                If Pairs(i).Key = key Then
                    Pairs(i) = New KeyValuePair(Of String, String)(Pairs(i).Key, value)
                    found = True
                End If
            Next
            If Not found Then
                Pairs.Add(New KeyValuePair(Of String, String)(key, value))
            End If
        End Set
    End Property
End Class
