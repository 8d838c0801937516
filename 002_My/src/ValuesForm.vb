' Partial form part holding a public array of Double values.
Partial Public Class ValuesForm
    Public Values As Double()
End Class
