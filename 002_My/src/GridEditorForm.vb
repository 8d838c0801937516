''' <summary>
''' Declares GridEditorForm, a class with no fields, methods or behavior.
''' </summary>
Public Class GridEditorForm

End Class
