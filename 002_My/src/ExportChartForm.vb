''' <summary>
''' Declares the public class with no fields, methods or events here.
''' </summary>
Public Class ExportChartForm

End Class
