''' <summary>
''' Declares a public class whose body is empty, so it adds no members or logic.
''' </summary>
Public Class ResultsGridForm2

End Class
