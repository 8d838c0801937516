' Holds a shape-processing form's working state: field indices and names, MapWinGIS shapes with
' names, selected ids, a value range, file paths, a cell size, coordinate arrays, block records
' and a target grid column.
Imports MapWinGIS

Public Class ShapeProcessingForm2

    Private fieldIndices() As Integer

    Private fieldNames() As String

    Private shapes() As Shape
    Private shapeNames() As String

    Private isLoaded As Boolean

    ''' <summary>
    ''' Created empty with the form, so ids can be added without a null check.
    ''' </summary>
    Dim selectedIds As New List(Of Integer)

    Dim minValue As Double
    Dim maxValue As Double

    Dim inputPath, outputPath, layerName As String

    Dim cellSize As Double

    Dim xValues() As Double
    Dim yValues() As Double

    Dim xCoords() As Double
    Dim yCoords() As Double

    Dim blocks As List(Of GeometryStructs.BlockInfo)

    Dim isCancelled As Boolean

    Dim currentFile As String

    Dim rowIndex As Integer

    Dim targetGrid As DataGridView
    Dim targetColumn As DataGridViewComboBoxColumn


End Class
