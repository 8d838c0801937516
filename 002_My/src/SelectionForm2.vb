''' <summary>
''' Declares a public class that has no members, fields or behavior of its own.
''' </summary>
Public Class SelectionForm2

End Class
