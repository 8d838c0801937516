' Holds the private state of a partial form that works with a MapWinGIS Shapefile: a text file
' path, integer field positions, grid dimensions, a rill flag and several numeric parameters.
Imports System.Data.OleDb
Imports MapWinGIS

Partial Public Class ShapefileForm
    Private txtFile As String
    Private bUseRills As Boolean
    Private dVariableness As Double
    ''' <summary>
    ''' Kept as a MapWinGIS Shapefile object.
    ''' </summary>
    Private m_Shapefile As Shapefile
    Private indexFile As Integer
    Private nameField As Integer
    Private subCatchmentField As Integer
    Private manningsField As Integer
    Private basinName As String
    Private gridHeight As Double
    Private gridWidth As Double
    Private M As Double
    Private p As Double
    Private W As Double
    Private Wc As Double
    Private outletFile As String
    Private indexFileID As Integer
    Private outletFileID As Integer

End Class
