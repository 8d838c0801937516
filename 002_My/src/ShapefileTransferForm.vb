''' <summary>
''' Keeps form-level state for a source and a target MapWinGIS shapefile, each with its own path and
''' ShapeDocument, plus a current shape, a raster processor, a grid stitcher, an output path, a cell
''' size, a format name, counts and indices.
''' </summary>
Public Class ShapefileTransferForm

    Dim currentShape As MapWinGIS.Shape
    Dim sourceShapefile As MapWinGIS.Shapefile
    Dim fieldIndex As Integer
    Dim targetShapefile As MapWinGIS.Shapefile
    Dim sourceDocument As ShapeDocument
    Dim rasterProcessor As IRasterProcessor
    Dim shapeCount As Integer
    Dim sourcePath As String
    Dim targetPath As String
    Dim layerIndex As Integer
    Dim formatName As String
    Dim targetDocument As ShapeDocument
    Dim stitcher As GridStitcher
    Dim outputPath As String
    Dim cellSize As Double
    Dim selectedIndex As Integer

End Class
