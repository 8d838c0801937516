''' <summary>
''' Declares a form class that adds no members or behavior.
''' </summary>
Public Class FieldMappingForm

End Class
