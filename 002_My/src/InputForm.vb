''' <summary>
''' Declares the input form class, with no members of its own here.
''' </summary>
Public Class InputForm

End Class
