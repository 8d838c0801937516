''' <summary>
''' Empty class: it declares no members and inherits only those of Object.
''' </summary>
Public Class CSSForm

End Class
