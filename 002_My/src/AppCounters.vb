''' <summary>
''' Single program-wide integer counter that starts at zero and can be written from anywhere.
''' </summary>
Module AppCounters
    Public Property Counter As Integer
End Module
