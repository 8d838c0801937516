''' <summary>
''' Declares a public class with an empty body, defining no members, state or logic.
''' </summary>
Public Class OptionsForm5
End Class
