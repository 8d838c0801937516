''' <summary>
''' Declares SecondChartForm with an empty body, adding no fields or methods.
''' </summary>
Public Class SecondChartForm

End Class
