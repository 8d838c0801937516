''' <summary>
''' Declares a public class whose body here adds no members, fields or behavior.
''' </summary>
Public Class FolderOptionsForm
End Class
