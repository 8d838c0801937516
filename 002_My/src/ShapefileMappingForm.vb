' Holds the mapping form's state: source and target shapefile arrays, an array of doubles, a
' current shape, a document, three paths, and busy and loaded flags.
Imports MapWinGIS
Imports System.Data.DataTable
Imports System.IO.Compression

Partial Public Class ShapefileMappingForm
    ''' <summary>
    ''' Being ReadOnly, this can be assigned only in its declaration or in a constructor of this
    ''' class.
    ''' </summary>
    Private ReadOnly FormKey As String
    Private SourceShapefiles As Shapefile()
    Private TargetShapefiles As Shapefile()
    Private Factors As Double()
    Private CurrentShape As Shape
    Private Document As ShapeDocument
    Private SourcePath As String
    Private TargetPath As String
    Private IsBusy As Boolean
    Private IsLoaded As Boolean
    Private OutputPath As String
End Class
