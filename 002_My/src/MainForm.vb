' Holds the main form's working state: shape documents, contour layers, a running flag, scan
' order, scale, filter, a search option, and source and output paths.
#Region "Imports"


#End Region '"Imports"

Public Class MainForm

#Region "Fields"

    Private _documents As List(Of ShapeDocument)

    Private _layers As List(Of ContourConstants.ContourLayerInfo)

    Private _isRunning As Boolean

    Private _order As ScanOrder

    Private _scale As Double

    Private _outputPath As String

    Private _searchFileSystem As Boolean

    Private _filter As String

    Private _sourcePath As String

#End Region '"Fields"

End Class
