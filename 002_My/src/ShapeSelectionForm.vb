''' <summary>
''' Holds only private fields: a source path, four min and max coordinates, spacing and offset,
''' selected indices and MapWinGIS shapes, running and cancel flags, a shape count, layer name and
''' total length.
''' </summary>
Public Class ShapeSelectionForm
    Dim sourcePath As String
    Dim xMin As Double
    Dim yMin As Double
    Dim xMax As Double
    Dim yMax As Double
    Dim spacing As Double
    Dim offset As Double
    Dim selectedIndices() As Integer
    Dim selectedShapes() As MapWinGIS.Shape
    Dim isRunning As Boolean
    Dim shapeCount As Integer
    Dim layerName As String
    Dim cancelRequested As Boolean
    Dim totalLength As Double
End Class
