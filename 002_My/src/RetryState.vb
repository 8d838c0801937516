''' <summary>
''' Program-wide attempt count that starts at zero and can be read or written from anywhere.
''' </summary>
Module RetryState
    Public Property Attempts As Integer
End Module
