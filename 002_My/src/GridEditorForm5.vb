''' <summary>
''' Declares the public class GridEditorForm5, whose body defines no fields, methods or events.
''' </summary>
Public Class GridEditorForm5

End Class
