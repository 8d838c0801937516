''' <summary>
''' Holds one nested class, TerrainOptions, which declares no members.
''' </summary>
Public Module TerrainDefaults
    Public Class TerrainOptions
    End Class
End Module
