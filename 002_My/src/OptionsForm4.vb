''' <summary>
''' Declares the class without adding any fields, methods or behaviour here.
''' </summary>
Public Class OptionsForm4

End Class
