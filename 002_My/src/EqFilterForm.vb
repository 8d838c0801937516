''' <summary>
''' Declares a public class whose body defines no members, fields or methods.
''' </summary>
Public Class EqFilterForm
End Class
