''' <summary>
''' Holds one nested class, SurfaceProject, which declares no members.
''' </summary>
Public Module SurfaceFileConstants
    Public Class SurfaceProject
    End Class
End Module
