''' <summary>
''' Holds export state for a layer: bounding extent, cell sizes, field name, output path, shapes
''' with their indices, jagged X and Y value arrays, labels, results, error text, an enabled flag
''' and a scale factor.
''' </summary>
Public Class ShapeExportForm2
    Private layerName As String
    Private minX As Double
    Private minY As Double
    Private maxX As Double
    Private maxY As Double
    Private cellSizeX As Double
    Private cellSizeY As Double
    Private fieldName As String
    Private outputPath As String
    Private shapes() As MapWinGIS.Shape
    Private shapeIndices() As Integer
    Private xValues()() As Double
    Private yValues()() As Double
    Private labels() As String
    Private results() As Double
    Private errorMessage As String
    Private isEnabled As Boolean
    Private scaleFactor As Double
End Class
