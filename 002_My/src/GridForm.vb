Option Infer Off

Partial Public Class GridForm

End Class
