''' <summary>
''' Declares the public class DataExportForm2, whose body defines no fields, methods or events.
''' </summary>
Public Class DataExportForm2

End Class
