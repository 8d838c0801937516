' Declares the form's page-load flag, selected folder path, a shared invariant culture and
' read-only layer metadata.
Imports System.Globalization

Public Class DownloadSetupForm2



    ' Holds current state of webpage
    Private Dim pageLoaded As Boolean
    Private Dim selectedFolder As String
    Private Shared ReadOnly Invariant As CultureInfo = CultureInfo.InvariantCulture

    Private ReadOnly Property LayerInfo As LayerMetadata


End Class
