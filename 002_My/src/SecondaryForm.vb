' Fields for the form's shape document, grid stitcher, cell size, source and output paths, format
' text and an untyped state object.
Partial Public Class SecondaryForm

#Region "Dimensions"

    Private _document As ShapeDocument
    Private _stitcher As GridStitcher
    Private _cellSize As Double
    Private _sourcePath As String
    Private _outputPath As String
    Private _format As String
    Private _state As Object
#End Region

End Class
