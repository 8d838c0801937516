''' <summary>
''' Holds SedimentLoadKind, with BedLoad as 0, and the memberless SedimentRecord.
''' </summary>
Public Module SedimentTransport

    Public Enum SedimentLoadKind As Integer
        BedLoad = 0
    End Enum

    Public Class SedimentRecord
    End Class

End Module
