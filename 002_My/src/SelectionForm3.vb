''' <summary>
''' Declares a class whose body defines no fields, methods or behavior.
''' </summary>
Public Class SelectionForm3

End Class
