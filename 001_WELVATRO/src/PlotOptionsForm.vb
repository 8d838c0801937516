''' <summary>
''' Declares an empty public class with no fields, methods or behaviour of its own.
''' </summary>
Public Class PlotOptionsForm

End Class
