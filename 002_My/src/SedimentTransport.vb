Public Module SedimentTransport

    ''' <summary>
    ''' BedLoad = 0 is the value of an unset field.
    ''' </summary>
    Public Enum SedimentLoadKind As Integer
        BedLoad = 0
        SuspendedLoad = 1
        TotalLoad = 2
    End Enum

    Public Class SedimentRecord
    End Class

End Module
