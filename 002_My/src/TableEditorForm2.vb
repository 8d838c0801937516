''' <summary>
''' Declares a public class that has no members of its own.
''' </summary>
Public Class TableEditorForm2
End Class
