''' <summary>
''' Declares GridViewForm; this class body adds no fields, methods or event handlers.
''' </summary>
Public Class GridViewForm

End Class
