''' <summary>
''' A public form class that keeps one confirmed flag, False by default.
''' </summary>
Public Class WarningForm
    Dim confirmed As Boolean

End Class
