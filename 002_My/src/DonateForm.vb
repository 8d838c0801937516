''' <summary>
''' Declares a form class whose body adds no fields, methods or events.
''' </summary>
Public Class DonateForm

End Class
