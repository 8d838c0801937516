''' <summary>
''' These are plain Shared fields, and an increment from several threads is not atomic.
''' </summary>
Public NotInheritable Class AppState
    Public Shared RetryCount As Integer
    Public Shared IsDebug As Boolean
    Public Shared RequestCount As Integer
End Class
