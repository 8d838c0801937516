''' <summary>
''' Declares RecordGridForm3 as a class whose body adds no fields or methods.
''' </summary>
Public Class RecordGridForm3

End Class
