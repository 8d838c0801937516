''' <summary>
''' Global session settings: a retry limit, a timeout in seconds and a user name.
''' </summary>
Module SessionOptions
    Public Property RetryLimit As Integer
    Public _userName As String
    Public Property TimeoutSeconds As Integer

End Module
