''' <summary>
''' Declares the EntryDetailsForm class, whose body here adds no fields, methods or handlers.
''' </summary>
Public Class EntryDetailsForm

End Class
