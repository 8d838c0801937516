''' <summary>
''' Declares the class with an empty body, adding no members or behavior.
''' </summary>
Public Class GridEditorForm2

End Class
