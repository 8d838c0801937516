''' <summary>
''' Declares an empty EntryForm class that adds no fields or methods of its own.
''' </summary>
Public Class EntryForm
End Class
