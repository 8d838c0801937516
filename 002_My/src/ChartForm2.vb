''' <summary>
''' Declares the ChartForm2 class, whose body holds no members.
''' </summary>
Public Class ChartForm2

End Class
