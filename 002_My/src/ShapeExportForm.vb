' Only declares private state for the form and has no methods: a source name, six Double settings,
' MapWinGIS shapes with an index array, jagged source and result value arrays, field names, row
' values and option flags.
Imports MapWinGIS

Public Class ShapeExportForm
    Private sourceName As String
    Private gridX As Double
    Private gridY As Double
    Private gridPrecision As Double
    Private scaleLow As Double
    Private scaleMid As Double
    Private scaleHigh As Double
    Private shapes As Shape()
    Private shapeIndices As Integer()
    ''' <summary>
    ''' Jagged array, so each inner Double() can have its own length and stays Nothing until
    ''' assigned.
    ''' </summary>
    Private sourceValues As Double()()
    Private resultValues As Double()()
    Private fieldNames As String()
    Private rowValues As Double()
    Private weightingEnabled As Boolean
    Private mergeMode As Integer
    Private outputFolder As String
    Private autoApply As Boolean
    Private weightFactor As Double
End Class
