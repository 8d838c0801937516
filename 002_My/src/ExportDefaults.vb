''' <summary>
''' Holds one nested class, ExportBlock, which declares no members.
''' </summary>
Public Module ExportDefaults
    Public Class ExportBlock
    End Class
End Module
