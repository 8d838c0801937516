''' <summary>
''' Declares a form class whose body here adds no members or behavior.
''' </summary>
Public Class ResultsForm

End Class
