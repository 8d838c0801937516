''' <summary>
''' Holds one nested class, WebMapSource, which declares no members.
''' </summary>
Public Module WebMapConstants
    Public Class WebMapSource
    End Class
End Module
