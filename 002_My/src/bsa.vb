''' <summary>
''' Holds a memberless CellPoint, a different type from CellData's CellPoint.
''' </summary>
Public Module bsa
    Public Class CellPoint
    End Class
End Module
