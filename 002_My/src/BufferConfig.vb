''' <summary>
''' Program-wide buffer length setting, which stays zero until some code assigns it.
''' </summary>
Module BufferConfig
    Public Property BufferLength As Integer
End Module
