' Holds the import form's state: a MapWinGIS shapefile, a document, source and output paths, and a
' busy flag.
Imports MapWinGIS
Imports System.Data.DataTable
Imports System.IO.Compression

Partial Public Class ShapefileImportForm
    Private Layer As Shapefile
    Private Document As ShapeDocument
    Private SourcePath As String
    Private OutputPath As String
    Private IsBusy As Boolean
End Class
