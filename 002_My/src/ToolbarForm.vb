''' <summary>
''' Declares a public class whose body defines no members, fields or methods.
''' </summary>
Public Class ToolbarForm
End Class
