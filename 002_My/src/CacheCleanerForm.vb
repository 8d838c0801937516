''' <summary>
''' Declares the class with one private string field and no methods.
''' </summary>
Public Class CacheCleanerForm
    Dim folderPath As String

End Class
