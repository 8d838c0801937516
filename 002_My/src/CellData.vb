Partial Public Module HydrologyData

    Partial Friend NotInheritable Class CellData

        ''' <summary>
        ''' Reachable only within the assembly, since the CellData class around it is Friend.
        ''' </summary>
        Public Class CellPoint
        End Class

    End Class

End Module
