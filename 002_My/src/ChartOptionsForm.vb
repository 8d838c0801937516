''' <summary>
''' Declares the ChartOptionsForm class, whose body here defines no fields or methods.
''' </summary>
Public Class ChartOptionsForm

End Class
