''' <summary>
''' Declares the GridForm class, whose body holds no members or logic.
''' </summary>
Public Class GridForm

End Class
