' Declares form-level fields for a selected number and name, a column and row index, and a string
' array with a count.
Partial Public Class ParticleSizeForm
    Dim selectedValue As Double
    Dim selectedName As String
    Dim columnIndex As Integer
    Dim rowIndex As Integer
    Dim items() As String
    Dim itemCount As Integer
End Class
