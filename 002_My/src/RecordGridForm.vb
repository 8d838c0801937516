''' <summary>
''' Declares RecordGridForm as a public class that defines no members.
''' </summary>
Public Class RecordGridForm

End Class
