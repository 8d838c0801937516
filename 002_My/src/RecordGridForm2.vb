''' <summary>
''' Declares a class whose body is empty, defining no fields or methods.
''' </summary>
Public Class RecordGridForm2

End Class
