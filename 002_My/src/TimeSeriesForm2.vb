''' <summary>
''' Declares the public class TimeSeriesForm2, whose body defines no fields, methods or events.
''' </summary>
Public Class TimeSeriesForm2

End Class
