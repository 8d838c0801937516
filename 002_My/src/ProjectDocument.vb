' Holds a project's descriptive text, node entries, named setting groups, tags and warnings, along
' with an output path and an enabled flag.
Imports System.Globalization

Public NotInheritable Class ProjectDocument
    Public Metadata As MapServiceKind
    Public Title As String
    Public Author As String
    Public Description As String
    Public Version As String
    ''' <summary>
    ''' These collection references are ReadOnly, so the lists can be filled or cleared but never
    ''' replaced.
    ''' </summary>
    Public ReadOnly Entries As List(Of ProjectNode)
    Public ReadOnly Groups As Dictionary(Of String, SettingGroup)
    Public OutputPath As String
    Public IsEnabled As Boolean
    Public Notes As String
    Public ReadOnly Tags As List(Of String)
    Public Owner As String
    Public ReadOnly Warnings As List(Of String)
    Private Shared ReadOnly culture As CultureInfo
End Class
