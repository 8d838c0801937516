''' <summary>
''' Declares the ValueEditorForm class; its body holds no fields or methods.
''' </summary>
Public Class ValueEditorForm
End Class
