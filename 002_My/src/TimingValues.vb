''' <summary>
''' Holds one program-wide elapsed time in seconds, starting at zero.
''' </summary>
Module TimingValues
    Public Property ElapsedSeconds As Double
End Module
