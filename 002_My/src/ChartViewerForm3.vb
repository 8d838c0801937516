''' <summary>
''' Declares this form class with no fields, methods or event handlers of its own.
''' </summary>
Public Class ChartViewerForm3

End Class
