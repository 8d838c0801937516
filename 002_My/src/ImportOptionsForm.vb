''' <summary>
''' Declares the import options form type, with no fields or methods in this declaration's body.
''' </summary>
Public Class ImportOptionsForm

End Class
