''' <summary>
''' Declares MainForm9 with no members or behavior in this declaration.
''' </summary>
Public Class MainForm9

End Class
