''' <summary>
''' Keeps public row and column counts, with a private array of GeometryStructs.Point3 values.
''' </summary>
Public Class RowEditorForm

    Public RowCount As Integer
    Public ColumnCount As Integer
    Dim points() As GeometryStructs.Point3
End Class
