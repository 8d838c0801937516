''' <summary>
''' Records total, free and used byte counts together with a timestamp.
''' </summary>
Friend NotInheritable Class MemorySnapshot
    Public TotalBytes As Long
    Public FreeBytes As Long
    Public UsedBytes As Long
    Public Timestamp As DateTime
End Class
