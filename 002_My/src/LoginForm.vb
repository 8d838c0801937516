''' <summary>
''' Declares a class with an empty body, so it stores no state.
''' </summary>
Public Class LoginForm

End Class
