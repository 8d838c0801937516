' Holds options for a model: descriptive metadata, an enabled flag, source and target strings and
' a numeric weight, plus a read-only source path and line list.
Imports System.Web.Script.Serialization

Public Class ModelOptions

    'Neu 27.10.2022
    Private ReadOnly sourcePath As String
    Private ReadOnly lines As List(Of String)
    Public Property Title As String
    Public Property Path As String
    Public Property Author As String
    Public Property Version As String
    Public Property IsEnabled As Boolean
    Public Property Comment As String
    Public Property Source As String
    Public Property Target As String
    Public Property Weight As Double

End Class
