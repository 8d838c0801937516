''' <summary>
''' Declares a public class whose body defines no members.
''' </summary>
Public Class GridResultsForm
End Class
