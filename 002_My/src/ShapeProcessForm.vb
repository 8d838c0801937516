' Holds private form state only, with the same fields as ShapeExportForm except that there is no
' fieldNames array.
Imports MapWinGIS

Public Class ShapeProcessForm
    Private sourceName As String
    Private gridX As Double
    Private gridY As Double
    Private gridPrecision As Double
    Private scaleLow As Double
    Private scaleMid As Double
    Private scaleHigh As Double
    Private shapes As Shape()
    Private shapeIndices As Integer()
    Private sourceValues As Double()()
    ''' <summary>
    ''' The inner arrays are separate objects, so each result row can differ in length from its
    ''' source row.
    ''' </summary>
    Private resultValues As Double()()
    Private rowValues As Double()
    Private weightingEnabled As Boolean
    Private mergeMode As Integer
    Private outputFolder As String
    Private autoApply As Boolean
    Private weightFactor As Double
End Class
