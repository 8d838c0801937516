''' <summary>
''' Declares a public class whose body is empty, holding no members.
''' </summary>
Public Class DefaultItemsForm

End Class
