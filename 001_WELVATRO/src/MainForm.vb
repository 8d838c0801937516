''' <summary>
''' Declares the main form; its body here defines no members or event handlers.
''' </summary>
Public Class MainForm

End Class
