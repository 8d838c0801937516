''' <summary>
''' Declares a form class that adds no fields, methods or behavior.
''' </summary>
Public Class GroupEditorForm

End Class
