''' <summary>
''' Declares this class with no fields or methods in its body here.
''' </summary>
Public Class DataGridForm2

End Class
