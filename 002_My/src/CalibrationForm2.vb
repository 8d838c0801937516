''' <summary>
''' Declares fields only; no code here reads or writes them, and only HasChanges is public.
''' </summary>
Public Class CalibrationForm2
    Public HasChanges As Boolean
    Private _keyText As String
    Private _keyIndex As Integer
    Private _dataList As ArrayList

    Private _rowIndex As Integer
    Private _columnIndex As Integer
    Private _valueX As Single
    Private _valueY As Single

End Class
