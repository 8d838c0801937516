''' <summary>
''' Declares the public class FilterExportForm, whose body defines no fields, methods or events.
''' </summary>
Public Class FilterExportForm

End Class
