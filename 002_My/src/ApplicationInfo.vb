''' <summary>
''' Holds a single read-only version string shared across the program.
''' </summary>
Friend Module ApplicationInfo
    Public ReadOnly VersionText As String
End Module
