''' <summary>
''' Declares this class with no fields or methods in its body here.
''' </summary>
Public Class InputForm2

End Class
