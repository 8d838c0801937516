''' <summary>
''' Declares the InputDialog class, with no members added in this declaration.
''' </summary>
Public Class InputDialog

End Class
