''' <summary>
''' Holds processing state: threshold and unit factor, input and output paths, shapes with indices,
''' jagged X and Y values, results, a raster flag, a processed count, a cancel-request flag and a
''' total value.
''' </summary>
Public Class ShapeProcessingForm4
    Private threshold As Double
    Private unitFactor As Double
    Private inputPath As String
    Private shapes() As MapWinGIS.Shape
    Private shapeIndices() As Integer
    Private xValues()() As Double
    Private yValues()() As Double
    Private results() As Double
    Private isRaster As Boolean
    Private processedCount As Integer
    Private outputPath As String
    Private cancelRequested As Boolean
    Private totalValue As Double
End Class
