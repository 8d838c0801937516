''' <summary>
''' Declares the ResultsGridForm class, whose body holds no members.
''' </summary>
Public Class ResultsGridForm

End Class
