''' <summary>
''' TopFirst = 0 is the default for an unset field.
''' </summary>
Public Enum ScanOrder As Integer
    TopFirst = 0
    Min = 1
    Max = 2
End Enum
