''' <summary>
''' Creates its own MapWinGIS drawing options and keeps a fixed shape kind, three CodeEntry lists, a
''' Boolean flag and a publicly settable line pattern.
''' </summary>
Public Class ShapeStyleForm
    Private ReadOnly _psdo As New MapWinGIS.ShapeDrawingOptions
    Private ReadOnly _shapeKind As ShapeKind
    Private _lines As List(Of CodeEntry)
    Private _rows As List(Of CodeEntry)
    Private _mapRows As List(Of CodeEntry)
    Private _suppressEvents As Boolean
    Public SelectedPattern As MapWinGIS.LinePattern
End Class
