''' <summary>
''' Empty class declaration that defines no fields, methods or events.
''' </summary>
Public Class SelectionForm2

End Class
