''' <summary>
''' Holds one nested class, ContourLayerInfo, which declares no members.
''' </summary>
Public Module ContourConstants
    Public Class ContourLayerInfo
    End Class
End Module
