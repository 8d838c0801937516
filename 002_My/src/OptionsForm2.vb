' Adds three public fields that any other code can read and write directly.
Option Infer Off

Partial Public Class OptionsForm2
    Public _isActive As Boolean
    Public _count As Integer
    Public _ratio As Double
End Class
