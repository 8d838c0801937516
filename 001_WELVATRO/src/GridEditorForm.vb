''' <summary>
''' Declares the GridEditorForm class, whose body holds no members or logic.
''' </summary>
Public Class GridEditorForm

End Class
