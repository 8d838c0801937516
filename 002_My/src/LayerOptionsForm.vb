' Declares the dialog's public option fields and its private state, including a read-only,
' string-keyed dictionary of ModelGroup entries that can be assigned only during construction.
Imports System.Net.Security
Imports System.Runtime.InteropServices.ComTypes
Imports System.Windows.Forms.ComboBox

Public Class LayerOptionsForm
    Public UseFieldHeights As Boolean
    Public SelectedFieldName As String

    Private _lastFieldName As String
    Private _suspendEvents As Boolean
    Private ReadOnly _groups As Dictionary(Of String, ModelGroup)

End Class
