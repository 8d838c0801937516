''' <summary>
''' Declares a public class that has no members, fields or behavior yet.
''' </summary>
Public Class FilterSettingsForm
End Class
