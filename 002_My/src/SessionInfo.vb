''' <summary>
''' Tracks a session's count, active flag, and start and end times.
''' </summary>
Public NotInheritable Class SessionInfo
    Public Count As Integer
    Public IsActive As Boolean
    Public StartTime As DateTime
    Public EndTime As DateTime
End Class
