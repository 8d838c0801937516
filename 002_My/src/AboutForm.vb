''' <summary>
''' Declares the about form class, with no members of its own here.
''' </summary>
Public Class AboutForm
End Class
