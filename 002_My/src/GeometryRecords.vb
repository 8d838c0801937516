''' <summary>
''' Holds one nested class, FaceRecord, which declares no members.
''' </summary>
Public Module GeometryRecords
    Public Class FaceRecord
    End Class
End Module
