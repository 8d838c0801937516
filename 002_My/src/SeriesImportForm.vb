''' <summary>
''' Declares the SeriesImportForm class, whose body here defines no fields or methods.
''' </summary>
Public Class SeriesImportForm

End Class
